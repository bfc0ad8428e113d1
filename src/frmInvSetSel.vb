' Lets the user pick up to ten inventory sets into text boxes qtxtData0 to qtxtData9. The caller
' sets Data to ten set codes and shows the form. Load fills lstData from the global set
' dictionary, and the first Activated then turns each code into its "code - description" line, so
' that lookup relies on Load having run first. Add and Remove re-sort the boxes after each change,
' which keeps the filled boxes packed at the front. Return raises DataReturned, while the caller
' can still read GetReturnArray, and then closes; Close/Cancel sets Canceled instead.
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.Databases.FASSET

Public Class frmInvSetSel

#Region "Class Member Variables"

    Private _SSManager As TELTANORStatusStripManager
    Private _Data As String()
    Private _Canceled As Boolean
    ''' <summary>
    ''' Index of the box that last got focus, taken from the last digit of its name. DoRemove clears
    ''' this box, and the index falls back to 0 after Load or ClearBoxes.
    ''' </summary>
    Private _CurrentTextBox As Integer = 0
    ''' <summary>
    ''' Once true, LoadInvSets skips rebuilding _InvSets from the global dictionary and only refills
    ''' the list.
    ''' </summary>
    Private _GotSets As Boolean = False
    ''' <summary>
    ''' Maps set code to description, sorted by code, so lstData shows sets in code order and
    ''' GetSite looks descriptions up here.
    ''' </summary>
    Private _InvSets As New SortedDictionary(Of String, String)

#End Region

#Region "Events"

    ''' <summary>
    ''' Raised by DoReturn just before the form closes, so handlers can still read the boxes through
    ''' GetReturnArray.
    ''' </summary>
    Friend Event DataReturned()

#End Region

#Region "Properties"

    Friend Property Data() As String()
        Get
            Return _Data
        End Get
        Set(ByVal value As String())
            _Data = value
        End Set
    End Property

    ''' <summary>
    ''' Reads the ten boxes in order and keeps at most the first six characters of each non-empty
    ''' one, so "A12345 - Tools" comes back as "A12345". Empty boxes give "". Because Add and Remove
    ''' re-sort the boxes, filled entries come first.
    ''' </summary>
    Friend Function GetReturnArray() As String()

        Dim strItem() As String = New String(9) {}
        Dim objText As TELTANORTextBox

        For X As Integer = 0 To 9
            objText = CType(GetControlByName(Me, "qtxtData" & X), TELTANORTextBox)
            If Len(objText.Text) > 0 Then
                strItem(X) = Microsoft.VisualBasic.Left(objText.Text, 6)
            Else
                strItem(X) = ""
            End If
        Next
        Return strItem
    End Function

    ''' <summary>
    ''' True only after DoClose; DoReturn leaves it False.
    ''' </summary>
    Friend ReadOnly Property Canceled() As Boolean
        Get
            Return _Canceled
        End Get
    End Property

#End Region

#Region "Constructor"

    Public Sub New()
        InitializeComponent()
        SetUpStatusStrips()
    End Sub

#End Region

#Region "Private Methods"

    Private Sub SetUpStatusStrips()

        _SSManager = New TELTANORStatusStripManager(Me)
        _SSManager.SetUpStatusStrips(True, True, True, False, False, True, True, True, True, TELTANOREnumerations.TELTANORStatusStripMode.Neutral, TELTANOREnumerations.DATA_FORM_MODE.Pick)

    End Sub

    Friend Sub DisplayMsg(ByVal msg As String)
        _SSManager.setStatusMessage(msg)
    End Sub

    Friend Sub DisplayUserSec(ByVal usersec As String)
        _SSManager.setUsersecString(usersec)
    End Sub

    ''' <summary>
    ''' Runs on every activation, not only the first show, so the boxes are filled from Data only
    ''' the first time and keep what the user picked when the form regains focus.
    ''' </summary>
    Private Sub frmInvSetSel_Activated(sender As System.Object, e As System.EventArgs) Handles Me.Activated
        Static slotsLoaded As Boolean
        If Not slotsLoaded Then
            LoadTextBoxesFromArray()
            slotsLoaded = True
        End If
        lstData.Focus()
    End Sub

    Private Sub frmInvSetSel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must run before the first Activated, since LoadTextBoxesFromArray looks up descriptions
        ' in _InvSets.
        LoadInvSets()
        _CurrentTextBox = 0
        ' Builds a new status strip manager, replacing the one made in the constructor.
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
    ''' Compares trimmed text. List items share the "code - description" form that GetSite produces,
    ''' so a set is matched whether it came from Data or from the list.
    ''' </summary>
    Private Function IsValueAlreadyLoaded(ByVal pstrData As String) As Boolean

        With Me
            For X As Integer = 0 To 9
                If Trim(pstrData) = Trim(CType(.GetControlByName(Me, "qtxtData" & X), TELTANORTextBox).Text) Then Return True
            Next
            Return False
        End With

    End Function

    Private Sub qbtnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbtnRemove.Click
        DoRemove()
    End Sub

    ''' <summary>
    ''' Gathers the non-empty box texts and sorts them with ArrayList's default comparer. It then
    ''' clears all boxes and writes each value into the first empty box, so filled boxes end up
    ''' contiguous from qtxtData0 in sorted order. The clear also resets _CurrentTextBox to 0 and
    ''' the box colours.
    ''' </summary>
    Private Sub ReorderBoxes()

        Dim objText As TELTANORTextBox
        Dim objList As New ArrayList

        'collect the values inthe boxes
        For X As Integer = 0 To 9
            objText = CType(GetControlByName(Me, "qtxtData" & X), TELTANORTextBox)
            If Len(objText.Text) > 0 Then
                objList.Add(objText.Text)
            End If
        Next

        'sort the collection
        objList.Sort()

        'clear the boxes
        ClearBoxes()

        'and refill them
        For Each Item As Object In objList
            objText = CType(GetControlByName(Me, "qtxtData" & FindFirstOpenTextBox()), TELTANORTextBox)
            objText.Text = Item.ToString
        Next

    End Sub

    Private Sub ClearBoxes()
        Dim objBox As TELTANORTextBox
        For X As Integer = 0 To 9
            objBox = CType(GetControlByName(Me, "qtxtData" & X), TELTANORTextBox)
            objBox.Text = ""
            ' Restores the background that BoxGotFocus replaces on focus.
            objBox.BackColor = Color.FromArgb(255, 250, 205)
        Next
        _CurrentTextBox = 0

    End Sub

    ''' <summary>
    ''' Whitespace-only text counts as empty; -1 means all ten boxes are full.
    ''' </summary>
    Private Function FindFirstOpenTextBox() As Integer

        With Me
            For X As Integer = 0 To 9
                'current box empty? then return it
                If Len(Trim(CType(.GetControlByName(Me, "qtxtData" & X), TELTANORTextBox).Text)) = 0 Then
                    Return X
                End If
            Next
        End With
        Return -1

    End Function

    ''' <summary>
    ''' Needs _Data to hold at least ten entries. A blank entry leaves its box empty. Any other
    ''' entry must be a key of _InvSets, or GetSite's dictionary lookup throws KeyNotFoundException.
    ''' </summary>
    Sub LoadTextBoxesFromArray()

        Dim objText As TELTANORTextBox

        For intItem As Integer = 0 To 9
            objText = CType(GetControlByName(Me, "qtxtData" & intItem), TELTANORTextBox)
            If Len(Trim(_Data(intItem))) > 0 Then
                objText.Text = GetSite(_Data(intItem))
            Else
                objText.Text = ""
            End If
        Next intItem

        ReorderBoxes()

    End Sub

    Private Sub LoadInvSets()

        ' _InvSets is a dictionary, so a repeated set code makes Add throw. That, a failed cast
        ' and a non-numeric DiNo are each caught by the empty Catch, which skips only that entry.
        If Not _GotSets AndAlso modGlobal._FASSETInvSetDictionary IsNot Nothing Then

            Dim tmpInvSet As M_INV_SET = Nothing

            For Each site As KeyValuePair(Of String, TELTANORSystem.TELTANORNetBase.IMasterfileRetriever) In modGlobal._FASSETInvSetDictionary
                Try
                    tmpInvSet = CType(site.Value, M_INV_SET)

                    ' DiNo values are compared as integers, so "007" matches a user number of 7.
                    If CInt(tmpInvSet.DiNo.Trim) = CInt(TELTANORClass.UserDiNo) Then
                        _InvSets.Add(tmpInvSet.InvSet, tmpInvSet.InvSetDesc)
                    ElseIf modGlobal.__AllInvSets And EntryPoint.IsDevMode Then
                        _InvSets.Add(tmpInvSet.InvSet, tmpInvSet.InvSetDesc)
                    End If

                Catch ex As Exception

                End Try
            Next

        End If

        ' The list is rebuilt on every call, even when _GotSets skips reloading the dictionary.
        lstData.Items.Clear()

        For Each site As KeyValuePair(Of String, String) In _InvSets

            Try
                lstData.Items.Add(site.Key & " - " & site.Value)
            Catch ex As Exception
                'ignore all error in case the Dictionary is not valid
            End Try

        Next

        _GotSets = True
    End Sub

    ''' <summary>
    ''' Builds the same "code - description" text that the list shows.
    ''' </summary>
    Private Function GetSite(ByVal SiteNum As String) As String
        Return CStr(SiteNum & " - " & _InvSets.Item(SiteNum))
    End Function

    ''' <summary>
    ''' Searches only direct children of the parent, not nested containers, so the ten boxes must
    ''' sit directly on the form. An unmatched name gives Nothing.
    ''' </summary>
    Private Function GetControlByName(ByVal pobjParent As System.Windows.Forms.Control, ByVal pstrCtlName As String) As System.Windows.Forms.Control

        For Each objControl As System.Windows.Forms.Control In pobjParent.Controls

            If objControl.Name = pstrCtlName Then
                Return objControl
            End If

        Next
        Return Nothing

    End Function

    Private Sub BoxGotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtData0.GotFocus, qtxtData1.GotFocus, qtxtData2.GotFocus, qtxtData3.GotFocus, qtxtData4.GotFocus, qtxtData5.GotFocus, qtxtData6.GotFocus, qtxtData7.GotFocus, qtxtData8.GotFocus, qtxtData9.GotFocus
        Dim objBox As TELTANORTextBox
        objBox = CType(sender, TELTANORTextBox)
        ' Relies on the box names ending in a single digit from 0 to 9.
        _CurrentTextBox = CInt(Microsoft.VisualBasic.Right(objBox.Name.ToString, 1))
        objBox.BackColor = Color.FromArgb(240, 248, 255)

    End Sub

    Private Sub DoAdd()
        Dim objText As TELTANORTextBox
        ' With all ten boxes full, nothing is added.
        If FindFirstOpenTextBox() = -1 Then
            Exit Sub
        End If

        'add
        For X As Integer = 0 To lstData.Items.Count - 1
            ' Only the selected item is added. With no selection (SelectedIndex -1) or a
            ' duplicate, the boxes are just re-sorted.
            If lstData.SelectedIndex = X Then
                If Not IsValueAlreadyLoaded(lstData.Items(X).ToString) Then
                    objText = CType(GetControlByName(Me, "qtxtData" & FindFirstOpenTextBox), TELTANORTextBox)
                    objText.Text = lstData.Items(X).ToString
                    Exit For
                End If
            End If
        Next

        ReorderBoxes()

        lstData.Focus()

    End Sub

    Private Sub DoRemove()
        Dim objText As TELTANORTextBox

        ' If no box has had focus since Load or a clear, this empties qtxtData0.
        objText = CType(GetControlByName(Me, "qtxtData" & _CurrentTextBox), TELTANORTextBox)
        objText.Text = ""
        ReorderBoxes()

    End Sub

    Private Sub DoReturn()
        RaiseEvent DataReturned()
        ' Processes pending window messages before the form closes.
        Application.DoEvents()
        Me.Close()

    End Sub

    Private Sub DoPrint()
        TELTANORFormPrinter.PrintForm(Me, True, True)
    End Sub

    Private Sub DoClose()
        _Canceled = True
        Me.Close()
    End Sub

#End Region

    ''' <summary>
    ''' Toolbar buttons and menu items below route to the same Do routines and ClearBoxes, so each
    ''' action behaves alike from either control.
    ''' </summary>
    Private Sub tlStrpBttnReturn_Click(sender As System.Object, e As System.EventArgs) Handles tlStrpBttnReturn.Click
        Call DoReturn()
    End Sub

    Private Sub CancelCloseToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CancelCloseToolStripMenuItem.Click
        Call DoClose()
    End Sub

    Private Sub mnuAcceptData_Click(sender As System.Object, e As System.EventArgs) Handles mnuAcceptData.Click
        Call DoReturn()
    End Sub

    Private Sub mnuClearScreen_Click(sender As System.Object, e As System.EventArgs) Handles mnuClearScreen.Click
        ClearBoxes()
    End Sub

    Private Sub mnuAddSite_Click(sender As System.Object, e As System.EventArgs) Handles mnuAddSet.Click
        DoAdd()
    End Sub

    Private Sub mnuRemoveSite_Click(sender As System.Object, e As System.EventArgs) Handles mnuRemoveSet.Click
        Call DoRemove()
    End Sub

    Private Sub mnuPrintScreen_Click(sender As System.Object, e As System.EventArgs) Handles mnuPrintScreen.Click
        DoPrint()
    End Sub

    Private Sub tlStrpBttnClose_Click(sender As System.Object, e As System.EventArgs) Handles tlStrpBttnClose.Click
        Call DoClose()
    End Sub

    Private Sub tlStrpBttnClear_Click(sender As System.Object, e As System.EventArgs) Handles tlStrpBttnClear.Click
        ClearBoxes()
    End Sub

    Private Sub tlStrpBttnPrint_Click(sender As System.Object, e As System.EventArgs) Handles tlStrpBttnPrint.Click
        DoPrint()
    End Sub
End Class
