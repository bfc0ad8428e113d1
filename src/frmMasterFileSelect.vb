''' <summary>
''' Lets the user pick up to 20 building, location or category codes from a master list and hands
''' them back as a fixed array of codes. The caller sets MasterFileID, Data, MFasRange and
''' AllowDups, shows the form, and on the DataReturned event reads GetReturnArray; Canceled tells it
''' the form was closed through Cancel instead. Load fills the code-to-name map _Bldgs and the
''' source list qlstBxFrom for the chosen MasterFileID, and the first Activated puts the preset
''' codes from Data into the twenty one-item list boxes qlstbx0 to qlstbx19. Add and Remove move
''' entries between the source list and those slots; unless MFasRange is set, every change re-sorts
''' the filled slots and packs them from qlstbx0 up, while in range mode filled slots are never
''' moved. Slots and the source list hold "code - name" text, and the return array cuts the code
''' back out by a fixed length per master file.
''' </summary>
Public Class frmMasterFileSelect

    Private _SSManager As TELTANORSystem.TELTANORNetBase.TELTANORStatusStripManager
    ''' <summary>
    ''' Preset codes read by LoadTextBoxesFromArray, one per slot index 0 to 19; blank entries leave
    ''' that slot empty.
    ''' </summary>
    Private _Data() As String
    Private _MasterFileID As String
    Private _MFasRange As Boolean
    Private _AllowDups As Boolean
    Private arrayEntryFound(20) As Boolean
    Private arrayEntryValue(20) As String
    Private _Canceled As Boolean
    Private booSortByCode As Boolean = False
    Private booSortByDesc As Boolean = False
    ''' <summary>
    ''' Index of the slot that last had focus, set by BoxGotFocus and cleared by DoRemove;
    ''' ClearBoxes resets it to 0.
    ''' </summary>
    Private _CurrentTextBox As Integer = 0
    Private _GotBldgs As Boolean = False
    ''' <summary>
    ''' Code-to-display-name map for whichever master file was loaded, despite the name; kept in key
    ''' order by the SortedDictionary and used by GetBldg to rebuild "code - name" text.
    ''' </summary>
    Private _Bldgs As System.Collections.Generic.SortedDictionary(Of String, String) = New System.Collections.Generic.SortedDictionary(Of String, String)

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        SetUpStatusStrips()
    End Sub

    Friend Property Data() As String()
        Get
            Return _Data
        End Get
        Set(ByVal Value As String())
            _Data = Value
        End Set
    End Property

    Friend Property MasterFileID() As String
        Get
            Return _MasterFileID
        End Get
        Set(ByVal Value As String)
            _MasterFileID = Value
        End Set
    End Property

    Friend Property MFasRange() As Boolean
        Get
            Return _MFasRange
        End Get
        Set(ByVal Value As Boolean)
            _MFasRange = Value
        End Set
    End Property

    Friend Property AllowDups() As Boolean
        Get
            Return _AllowDups
        End Get
        Set(ByVal Value As Boolean)
            _AllowDups = Value
        End Set
    End Property

    ''' <summary>
    ''' The code length taken from each slot matches the key widths the comparer assumes: 8 for
    ''' building, 4 for location, 2 for category. For example "00012345 - Main Hall" under
    ''' "building" returns "00012345". Any other MasterFileID leaves intLen at 0, so Strings.Left
    ''' gives "" for every filled slot. strData has 21 elements and index 20 is never set, so it
    ''' stays Nothing. An exception in a slot, such as a missing control, is swallowed and leaves
    ''' that index Nothing.
    ''' </summary>
    Friend Function GetReturnArray() As String()
        Dim intLen As Integer
        Dim intCtr As Integer
        Dim strData(20) As String
        Dim objCtl As ListBox

        Select Case MasterFileID
            Case "building"
                intLen = 8
            Case "location"
                intLen = 4
            Case "category"
                intLen = 2
        End Select

        For intCtr = 0 To 19
            Try
                objCtl = GetControlByName(Me, "qlstbx" & intCtr)
                If objCtl.Items.Count > 0 Then
                    strData(intCtr) = Strings.Left(objCtl.Items(0).ToString(), intLen)
                Else
                    strData(intCtr) = ""
                End If
            Catch excep As Exception
            End Try
        Next

        GetReturnArray = strData
    End Function

    Friend ReadOnly Property Canceled() As Boolean
        Get
            Return _Canceled
        End Get
    End Property

    Private Sub SetUpStatusStrips()
        _SSManager = New TELTANORSystem.TELTANORNetBase.TELTANORStatusStripManager(Me)
        _SSManager.SetUpStatusStrips(True, True, True, False, False, True, True, True, True, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORStatusStripMode.Standard, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.DATA_FORM_MODE.NONE)
    End Sub

    ''' <summary>
    ''' Routes text to the status strip manager, which SetUpStatusStrips must have created first.
    ''' </summary>
    Friend Sub DisplayMsg(ByVal msg As String)
        _SSManager.setStatusMessage(msg)
    End Sub

    Friend Sub DisplayUserSec(ByVal usersec As String)
        _SSManager.setUsersecString(usersec)
    End Sub

    ''' <summary>
    ''' Loads the slots on the first activation after Load, so Data and MasterFileID must be set before the form is
    ''' shown.
    ''' </summary>
    Private Sub frmBldgSel_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' A Static local in an instance method lives once per form instance, so later activations
        ' only refocus the source list and do not add the preset codes again.
        Static slotsLoaded As Boolean
        If Not slotsLoaded Then
            LoadTextBoxesFromArray()
            slotsLoaded = True
        End If
        qlstBxFrom.Focus()
    End Sub

    Private Sub frmBldgSel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim intCtr As Integer

        Select Case MasterFileID
            Case "building"
                Text = "Building Selection"
            Case "location"
                Text = "Location Selection"
            Case "category"
                Text = "Category Selection"
        End Select

        ' Resets the two 21-element arrays for indexes 0 to 19 only; index 20 keeps its default.
        For intCtr = 0 To 19
            arrayEntryFound(intCtr) = False
            arrayEntryValue(intCtr) = " "
        Next

        Select Case MasterFileID
            Case "building"
                LoadBldgs()
            Case "location"
                LoadLocation()
            Case "category"
                LoadCategory()
        End Select

        ' Runs after the list is filled; since booSortByCode starts False this first call sorts
        ' ascending and sets the flag, so the user's first Sort By Code click shows descending
        ' order.
        SortByAlpha()
        _CurrentTextBox = 0

        ' Creates a new status strip manager, replacing the one made in the constructor.
        SetUpStatusStrips()
        LoadIcons()
    End Sub

    Private Sub LoadIcons()
        Icon = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoQSSPERRPTSELECTOR24")

        tlStrpBttnReturn.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoGO2LEFTRETURN_24").ToBitmap()
        tlStrpBttnReturn.ToolTipText = "Return [Ctrl+R]"

        tlStrpBttnCancel.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCANCEL24").ToBitmap()
        tlStrpBttnCancel.ToolTipText = "Cancel [F12]"

        tlStrpBttnClear.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoERASE24").ToBitmap()
        tlStrpBttnClear.ToolTipText = "Clear Screen [Shift+F1]"

        tlStrpBttnSortByAlpha.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoFONTSMALLB24").ToBitmap()
        tlStrpBttnSortByAlpha.ToolTipText = "Sort By Code [Ctrl+B]"

        tsbSortbyDesc.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoFONTSMALLB24").ToBitmap()
        tsbSortbyDesc.ToolTipText = "Sort By Description [Ctrl+Shift+B]"

        tlStrpBttnPrtScreen.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap()
        tlStrpBttnPrtScreen.ToolTipText = "Print Screen [F11]"
    End Sub

    ''' <summary>
    ''' Sorts the source list by its whole "code - name" text, which puts it in code order. Each
    ''' call flips between ascending and descending: when booSortByCode is True the sorted array is
    ''' reversed and the flag cleared. Clearing booSortByDesc means the next description sort starts
    ''' ascending again.
    ''' </summary>
    Private Sub SortByAlpha()
        Dim myArrayCounter As Integer
        Dim intSubCtr As Integer
        Dim intSize As Integer
        Dim strArray() As String

        myArrayCounter = qlstBxFrom.Items.Count
        ' ReDim with the count makes one element more than there are items; that last element
        ' stays Nothing, sorts to the front, and the Nothing check below keeps it out of the list.
        ReDim strArray(myArrayCounter)

        intSubCtr = 0

        For Each obj As Object In qlstBxFrom.Items()
            strArray(intSubCtr) = obj.ToString()
            intSubCtr += 1
        Next

        Array.Sort(strArray)
        booSortByDesc = False
        If booSortByCode = True Then
            Array.Reverse(strArray)
            booSortByCode = False
        Else
            booSortByCode = True
        End If
        qlstBxFrom.Items.Clear()

        For intSize = 0 To myArrayCounter
            If Not strArray(intSize) Is Nothing Then
                qlstBxFrom.Items.Add(strArray(intSize))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same toggle scheme as SortByAlpha, but MasterFileDescComparer skips the code prefix so rows
    ''' order by name. With an empty list the array has no elements and both loops do nothing.
    ''' </summary>
    Private Sub SortByDesc()
        Dim intCtr As Integer
        Dim strArray() As String
        Dim intArraySize As Integer
        Dim comparer As MasterFileDescComparer
        Dim intSize As Integer

        intArraySize = qlstBxFrom.Items.Count() - 1
        ReDim strArray(intArraySize)
        intCtr = 0

        For Each obj As Object In qlstBxFrom.Items()
            strArray(intCtr) = obj.ToString()
            intCtr += 1
        Next

        comparer = New MasterFileDescComparer With {.MasterFileID = MasterFileID}
        Array.Sort(strArray, comparer)
        booSortByCode = False
        If booSortByDesc = True Then
            Array.Reverse(strArray)
            booSortByDesc = False
        Else
            booSortByDesc = True
        End If
        qlstBxFrom.Items.Clear()

        For intSize = 0 To intArraySize
            If Not strArray(intSize) Is Nothing Then
                qlstBxFrom.Items.Add(strArray(intSize))
            End If
        Next
    End Sub


    Private Sub qbtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnAdd.Click
        DoAdd()
    End Sub

    ''' <summary>
    ''' Compares the trimmed full "code - name" text with the single item of each slot and stops at
    ''' the first match. With AllowDups set it always reports False, so the same entry can fill
    ''' several slots. A slot that throws during the check is skipped.
    ''' </summary>
    Private Function IsValueAlreadyLoaded(ByVal pstrData As String) As Boolean
        Dim intCtr As Integer
        Dim booFound As Boolean
        Dim strFind As String
        Dim objCtl As ListBox

        If AllowDups Then
            Return False
        End If

        strFind = pstrData
        booFound = False
        For intCtr = 0 To 19
            Try
                objCtl = GetControlByName(Me, "qlstbx" & intCtr)

                If objCtl.Items.Count > 0 Then
                    If Trim(strFind) = Trim(objCtl.Items(0).ToString) Then
                        booFound = True
                        Exit For
                    End If
                End If
            Catch excep As Exception
            End Try
        Next
        IsValueAlreadyLoaded = booFound
    End Function

    Private Sub qbtnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnRemove.Click
        DoRemove()
    End Sub

    Private Sub BoxGotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles qlstbx0.GotFocus, qlstbx1.GotFocus, qlstbx2.GotFocus, qlstbx3.GotFocus, qlstbx4.GotFocus, qlstbx5.GotFocus, qlstbx6.GotFocus, qlstbx7.GotFocus, qlstbx8.GotFocus, qlstbx9.GotFocus, qlstbx10.GotFocus, qlstbx11.GotFocus, qlstbx12.GotFocus, qlstbx13.GotFocus, qlstbx14.GotFocus, qlstbx15.GotFocus, qlstbx16.GotFocus, qlstbx17.GotFocus, qlstbx18.GotFocus, qlstbx19.GotFocus
        ' Slot names are "qlstbx" plus the index, so Mid from character 7 leaves the number, e.g.
        ' "qlstbx12" gives 12.
        _CurrentTextBox = CInt(Mid(CType(sender, ListBox).Name, 7))
    End Sub

    ''' <summary>
    ''' Packs and sorts the slots: the single item of each filled slot is collected, sorted as
    ''' strings, all slots are cleared, then each item goes into the first empty slot. For example
    ''' "B" in slot 3 and "A" in slot 7 end up as "A" in slot 0 and "B" in slot 1. Every slot
    ''' control must exist here, since nothing catches a missing one.
    ''' </summary>
    Private Sub ReorderBoxes()
        Dim intCtr As Integer
        Dim objCtl As ListBox
        Dim arlTxtBxEntries As System.Collections.ArrayList

        arlTxtBxEntries = New ArrayList
        intCtr = 0

        While intCtr <= 19
            objCtl = GetControlByName(Me, "qlstbx" & intCtr)
            If objCtl.Items.Count > 0 Then
                arlTxtBxEntries.Add(objCtl.Items.Item(0).ToString)
            End If
            intCtr = intCtr + 1
        End While

        arlTxtBxEntries.Sort()
        ' ClearBoxes also resets _CurrentTextBox to 0, so after a reorder Remove acts on slot 0
        ' until another slot gets focus.
        ClearBoxes()
        For Each obj As Object In arlTxtBxEntries
            objCtl = GetControlByName(Me, "qlstbx" & FindFirstOpenTextBox())
            objCtl.Items.Add(obj.ToString())
        Next
    End Sub

    Private Sub ClearBoxes()
        Dim intCtr As Integer
        Dim objCtl As ListBox

        intCtr = 0
        While intCtr <= 19
            objCtl = GetControlByName(Me, "qlstbx" & intCtr)
            objCtl.Items.Clear()
            intCtr = intCtr + 1
        End While
        _CurrentTextBox = 0
    End Sub

    ''' <summary>
    ''' Returns the lowest index of a slot with no items, or -1 when all 20 are filled.
    ''' </summary>
    Private Function FindFirstOpenTextBox() As Integer
        Dim intOpenTxtBx As Integer
        Dim intCtr As Integer
        Dim objCtl As ListBox

        intOpenTxtBx = -1
        intCtr = 0

        While intCtr <= 19
            objCtl = GetControlByName(Me, "qlstbx" & intCtr)
            If objCtl.Items.Count = 0 Then
                intOpenTxtBx = intCtr
                Exit While
            End If
            intCtr += 1
        End While

        FindFirstOpenTextBox = intOpenTxtBx
    End Function

    ''' <summary>
    ''' Only non-blank codes are added, each shown as "code - name" through GetBldg. A code not
    ''' present in _Bldgs makes the lookup throw, and a Data array shorter than 20 throws at the
    ''' missing indexes; both are swallowed and the slot stays empty. In range mode the slots keep
    ''' the same positions as Data, otherwise they are packed and sorted.
    ''' </summary>
    Public Sub LoadTextBoxesFromArray()
        Dim intCtr As Integer
        Dim objCtl As ListBox

        intCtr = 0
        While intCtr <= 19
            Try
                objCtl = DirectCast(GetControlByName(Me, "qlstbx" & intCtr), ListBox)

                If Len(Trim(_Data(intCtr))) > 0 Then
                    objCtl.Items.Add(GetBldg(_Data(intCtr)))
                Else
                    objCtl.Text = ""
                End If
            Catch excep As Exception
            End Try
            intCtr = intCtr + 1
        End While

        If MFasRange = False Then
            ReorderBoxes()
        End If
    End Sub

    ''' <summary>
    ''' Every building from the shared dictionary is added with no filter. SortedDictionary.Add
    ''' throws on a code it already holds, and nothing here catches that. The list is then rebuilt
    ''' from _Bldgs as "code - name" rows in code order.
    ''' </summary>
    Private Sub LoadBldgs()
        If _FASSETBuildingDictionary IsNot Nothing Then
            Dim aBldg As New TELTANORSystem.Databases.FASSET.M_BUILDING
            For Each item As KeyValuePair(Of String, TELTANORSystem.TELTANORNetBase.IMasterfileRetriever) In _FASSETBuildingDictionary
                aBldg = CType(item.Value, TELTANORSystem.Databases.FASSET.M_BUILDING)
                _Bldgs.Add(aBldg.BuBldg, aBldg.BuName)
            Next
        End If

        qlstBxFrom.Items.Clear()

        For Each kvp As KeyValuePair(Of String, String) In _Bldgs
            Try
                qlstBxFrom.Items.Add(kvp.Key & " - " & kvp.Value)
            Catch excep As Exception
            End Try
        Next

    End Sub

    ''' <summary>
    ''' Used for every master file, not only buildings, because _Bldgs holds whichever list Load
    ''' filled.
    ''' </summary>
    Private Function GetBldg(ByVal BldgNum As String) As String
        Return BldgNum & " - " & _Bldgs(BldgNum)
    End Function


    ''' <summary>
    ''' Keeps only sites whose DiNo equals the user's DiNo, then fills the source list the same way
    ''' as LoadBldgs.
    ''' </summary>
    Private Sub LoadLocation()
        If _FASSETSiteDictionary IsNot Nothing Then
            Dim asite As New TELTANORSystem.Databases.FASSET.SITE
            For Each item As KeyValuePair(Of String, TELTANORSystem.TELTANORNetBase.IMasterfileRetriever) In _FASSETSiteDictionary
                asite = CType(item.Value, TELTANORSystem.Databases.FASSET.SITE)
                If asite.DiNo = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo Then
                    _Bldgs.Add(asite.No, asite.Name)
                End If
            Next
        End If

        qlstBxFrom.Items.Clear()

        For Each kvp As KeyValuePair(Of String, String) In _Bldgs
            Try
                qlstBxFrom.Items.Add(kvp.Key & " - " & kvp.Value)
            Catch excep As Exception
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Keeps only categories whose DiNo equals the user's DiNo, then fills the source list the same
    ''' way as LoadBldgs.
    ''' </summary>
    Private Sub LoadCategory()
        If _FASSETCategoryDictionary IsNot Nothing Then
            Dim acategory As New TELTANORSystem.Databases.FASSET.CATEGORY
            For Each item As KeyValuePair(Of String, TELTANORSystem.TELTANORNetBase.IMasterfileRetriever) In _FASSETCategoryDictionary
                acategory = CType(item.Value, TELTANORSystem.Databases.FASSET.CATEGORY)
                If acategory.DiNo = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo Then
                    _Bldgs.Add(acategory.No, acategory.Name)
                End If
            Next
        End If

        qlstBxFrom.Items.Clear()

        For Each kvp As KeyValuePair(Of String, String) In _Bldgs
            Try
                qlstBxFrom.Items.Add(kvp.Key & " - " & kvp.Value)
            Catch excep As Exception
            End Try
        Next

    End Sub

    ''' <summary>
    ''' Searches only the direct children of the parent, not controls nested in containers, and
    ''' returns Nothing when no name matches. Callers that use the result without a Try then throw a
    ''' NullReferenceException.
    ''' </summary>
    Private Function GetControlByName(ByVal pobjParent As Control, ByVal pstrCtlName As String) As Control
        Dim objCtl As Control

        For Each objCtl In pobjParent.Controls
            If objCtl.Name = pstrCtlName Then
                Return objCtl
            End If
        Next

        Return Nothing
    End Function

    Private Sub DoAdd()
        Dim intCtr As Integer
        Dim intOpenTxtBx As Integer

        ' See if there is an open text box
        ' If an empty box is found determine if the data has already been inserted into the text boxes

        intOpenTxtBx = FindFirstOpenTextBox()
        ' With all 20 slots full nothing can be added.
        If intOpenTxtBx = -1 Then
            Exit Sub
        End If

        ' Only the selected row is acted on; with no selection SelectedIndex is -1 and nothing is
        ' added. In range mode the entry still goes into the first empty slot, not the focused
        ' one.
        For intCtr = 0 To qlstBxFrom.Items.Count - 1
            If qlstBxFrom.SelectedIndex = intCtr Then
                If IsValueAlreadyLoaded(qlstBxFrom.Items(intCtr).ToString()) Then
                    Exit For
                Else
                    CType(GetControlByName(Me, "qlstbx" & FindFirstOpenTextBox), ListBox).Items.Add(qlstBxFrom.Items(intCtr).ToString())
                    Exit For
                End If
            End If
        Next

        If MFasRange = False Then
            ReorderBoxes()
        End If
        qlstBxFrom.Focus()
    End Sub

    Private Sub DoRemove()
        ' Empties the slot that last had focus; the reorder below then closes the gap unless range
        ' mode keeps the positions.
        CType(GetControlByName(Me, "qlstbx" & _CurrentTextBox), ListBox).Items.Clear()
        If MFasRange = False Then
            ReorderBoxes()
        End If
    End Sub

    ''' <summary>
    ''' The event fires while the form is still open, so handlers can still read its slots through
    ''' GetReturnArray. DoEvents lets pending messages run before Close. _Canceled stays False on
    ''' this path.
    ''' </summary>
    Private Sub DoReturn()
        RaiseEvent DataReturned()
        Application.DoEvents()
        Me.Close()
    End Sub

    Private Sub DoPrint()
        TELTANORSystem.TELTANORNetBase.TELTANORFormPrinter.PrintForm(Me, True, True)
    End Sub

    Private Sub DoClose()
        ' The flag is set before closing so the caller can tell Cancel apart from Return.
        _Canceled = True
        Me.Close()
    End Sub

    Private Sub tlStrpBttnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnReturn.Click
        DoReturn()
    End Sub

    Private Sub CancelCloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpMnItmClose.Click
        DoClose()
    End Sub

    Private Sub mnuAcceptData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpMnItmReturn.Click
        DoReturn()
    End Sub

    Private Sub mnuClearScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpMnItmClear.Click
        ClearBoxes()
    End Sub

    Private Sub mnuPrintScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpMnItmPrtScreen.Click
        DoPrint()
    End Sub

    Private Sub tlStrpBttnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnCancel.Click
        DoClose()
    End Sub

    Private Sub tlStrpBttnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnClear.Click
        ClearBoxes()
    End Sub

    Private Sub tlStrpBttnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnPrtScreen.Click
        DoPrint()
    End Sub

    Private Sub SortByCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnSortByAlpha.Click, tlStrpMnItmSortByAlpha.Click
        SortByAlpha()
    End Sub

    Private Sub SortByDesc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSortbyDesc.Click, ToolStripMenuItem1.Click
        SortByDesc()
    End Sub

    ''' <summary>
    ''' Orders "code - name" rows by the text after the code and separator. The start points are the
    ''' key width plus three characters for " - ": building 8+3=11, location 4+3=7, category 2+3=5.
    ''' For example, under "category", "01 - Tools" is compared as "Tools".
    ''' </summary>
    Public Class MasterFileDescComparer
        Implements IComparer
        Public MasterFileID As String
        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
            Dim startpoint As Integer = 0
            ' MasterFileID is the sorting form's. Any value not listed leaves the start point at 0,
            ' and the whole text is compared.
            Select Case MasterFileID
                Case "location"
                    startpoint = 7
                Case "asdf"
                    startpoint = 3
                Case "category"
                    startpoint = 5
                Case "building"
                    startpoint = 11
            End Select
            ' The VB string operators compare the parts after the start point. A row shorter than
            ' the start point makes Substring throw, which aborts Array.Sort.
            If CStr(x).Substring(startpoint, CStr(x).Length - startpoint) < CStr(y).Substring(startpoint, CStr(y).Length - startpoint) Then
                Return -1
            ElseIf CStr(x).Substring(startpoint, CStr(x).Length - startpoint) > CStr(y).Substring(startpoint, CStr(y).Length - startpoint) Then
                Return 1
            Else
                Return 0
            End If
        End Function
    End Class

    ''' <summary>
    ''' Selection Complete Event
    ''' </summary>
    ''' <remarks></remarks>
    Friend Event DataReturned()
End Class
