' Lets the user pick up to ten sites. The site list from _FASSETSiteDictionary fills lstData as
' "number - name" rows, and ten text boxes named qtxtData0 to qtxtData9 hold the picks. The caller
' sets Data, and the form copies it into the boxes on first activation. Add, remove and clear
' actions then edit the boxes, which are re-sorted and packed to the front after each add or
' remove. Returning raises DataReturned so the caller can read GetReturnArray before the form
' closes, while cancelling sets Canceled instead.
Imports TELTANORSystem.TELTANORNetBase.TELTANORGlobal
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.Databases
Imports TELTANORSystem.Databases.FASSET

Public Class frmSiteSel
    Private _SSManager As TELTANORStatusStripManager
    ''' <summary>
    ''' Site numbers supplied by the caller, read by index 0 to 9 to fill the matching boxes.
    ''' </summary>
    Private _Data() As String
    Private _Canceled As Boolean

    Friend Event DataReturned()
    ''' <summary>
    ''' Index of the box that last received focus; DoRemove empties this box.
    ''' </summary>
    Private _CurrentTextBox As Integer = 0
    Private _GotSites As Boolean = False
    ''' <summary>
    ''' Maps site number to site name; being sorted by key, lstData lists sites in number order.
    ''' </summary>
    Private _Sites As New SortedDictionary(Of String, String)

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        SetUpStatusStrips()
        ' Add any initialization after the InitializeComponent() call.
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
        ' Bound 9 gives ten elements, one per box.
        Dim array(9) As String
        Dim tb As TELTANORTextBox
        Dim i As Integer
        For i = 0 To 9
            tb = CType(GetControlByName(Me, "qtxtData" & i), TELTANORTextBox)
            If Len(tb.Text) > 0 Then
                ' Keeps only the first four characters of the box text, so a box reading "0123 -
                ' Main" yields "0123".
                array(i) = Microsoft.VisualBasic.Left(tb.Text, 4)
            Else
                array(i) = ""
            End If
        Next
        Return array
    End Function


    Friend ReadOnly Property Canceled() As Boolean
        Get
            Return _Canceled
        End Get
    End Property


#Region " Status Strip Manager Functions"

    Private Sub SetUpStatusStrips()
        _SSManager = New TELTANORStatusStripManager(Me)
        _SSManager.SetUpStatusStrips(True, True, True, False, False, True, True, True, True, TELTANORStatusStripMode.Find, DATA_FORM_MODE.READ_MODE)
    End Sub

    Friend Sub DisplayMsg(ByVal msg As String)
        _SSManager.setStatusMessage(msg)
    End Sub

    Friend Sub DisplayUserSec(ByVal usersec As String)
        _SSManager.setUsersecString(usersec)
    End Sub
#End Region

    ''' <summary>
    ''' The first activation fills the boxes from Data; later ones keep what the user picked. Data
    ''' must hold at least ten entries by then.
    ''' </summary>
    Private Sub frmSiteSel_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        Static slotsLoaded As Boolean
        If Not slotsLoaded Then
            LoadTextBoxesFromArray()
            slotsLoaded = True
        End If
        lstData.Focus()
    End Sub

    Private Sub frmSiteSel_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        LoadSites()
        _CurrentTextBox = 0
        SetUpStatusStrips()
        LoadIcons()

    End Sub

    Private Sub LoadIcons()
        tlStrpBttnReturn.Image = GetTELTANORIcon("icoRETURN24").ToBitmap
        tlStrpBttnReturn.ToolTipText = "Save [F2"
        tlStrpBttnClose.Image = GetTELTANORIcon("icoCANCEL24").ToBitmap
        tlStrpBttnClose.ToolTipText = "Close /Cancel [F12]"
        tlStrpBttnClear.Image = GetTELTANORIcon("icoERASE24").ToBitmap
        tlStrpBttnClear.ToolTipText = "Clear Screen [Shift+F2]"
        tlStrpBttnSortCode.Image = GetTELTANORIcon("icoFONTSML24").ToBitmap
        tlStrpBttnSortCode.ToolTipText = "Sort By Code [Ctrl+D]"
        tlStrpBttnSortName.Image = GetTELTANORIcon("icoORDERAS24").ToBitmap
        tlStrpBttnSortName.ToolTipText = "Sort By Name [Ctrl+N]"
        tlStrpBttnPrint.Image = GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap
        tlStrpBttnPrint.ToolTipText = "Print Screen [F11]"

    End Sub

    Private Sub qbtnAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles qbtnAdd.Click
        DoAdd()
    End Sub

    ''' <summary>
    ''' Compares trimmed texts against every box and returns True on the first match; if the loop
    ''' ends without a match, the function returns the default False.
    ''' </summary>
    Private Function IsValueAlreadyLoaded(ByVal pstrData As String) As Boolean
        Dim i As Integer
        Dim currval As String = pstrData
        Dim tb As TELTANORTextBox

        For i = 0 To 9
            tb = CType(GetControlByName(Me, "qtxtData" & i), TELTANORTextBox)
            If Trim(currval) = Trim(tb.Text) Then
                Return True
            End If
        Next
    End Function

    Private Sub qbtnRemove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles qbtnRemove.Click
        DoRemove()
    End Sub

    Private Sub ReorderBoxes()
        Dim sarray As New ArrayList
        Dim i As Integer
        Dim tb As TELTANORTextBox
        For i = 0 To 9
            tb = CType(GetControlByName(Me, "qtxtData" & i), TELTANORTextBox)
            If Len(tb.Text) > 0 Then
                sarray.Add(tb.Text)
            End If
        Next
        ' Sorts the whole "number - name" strings as text, so the order follows the number prefix
        ' compared character by character.
        sarray.Sort()
        ' Every box is emptied before the refill, so each sorted value lands in the first empty
        ' box and the values pack into boxes 0 upward. With at most ten values,
        ' FindFirstOpenTextBox cannot return -1 in the loop below.
        ClearBoxes()
        Dim obj As Object
        For Each obj In sarray
            tb = CType(GetControlByName(Me, "qtxtData" & FindFirstOpenTextBox), TELTANORTextBox)
            tb.Text = obj.ToString
        Next
    End Sub

    Private Sub ClearBoxes()
        Dim i As Integer
        Dim tb As TELTANORTextBox
        For i = 0 To 9
            tb = CType(GetControlByName(Me, "qtxtData" & i), TELTANORTextBox)
            tb.Text = ""
            ' Restores the background that BoxGotFocus changes when a box is focused.
            tb.BackColor = Color.FromArgb(255, 250, 205)

        Next
        _CurrentTextBox = 0
    End Sub

    ''' <summary>
    ''' Returns the lowest index whose box is empty or whitespace-only, or -1 when all ten are
    ''' filled.
    ''' </summary>
    Private Function FindFirstOpenTextBox() As Integer
        Dim i As Integer
        Dim pos As Integer = -1
        For i = 0 To 9
            If Len(Trim(CType(GetControlByName(Me, "qtxtData" & i), TELTANORTextBox).Text)) = 0 Then
                pos = i
                Exit For
            End If
        Next
        Return pos
    End Function

    Public Sub LoadTextBoxesFromArray()
        Dim i As Integer
        Dim tb As TELTANORTextBox

        For i = 0 To 9
            tb = CType(GetControlByName(Me, "qtxtData" & i), TELTANORTextBox)
            ' _Data must have at least ten elements; blank entries leave their box empty.
            If Len(Trim(_Data(i))) > 0 Then
                ' The SortedDictionary indexer throws KeyNotFoundException for a number not in
                ' _Sites. This call works because Load runs LoadSites before the first Activated
                ' event.
                tb.Text = GetSite(_Data(i))
            Else
                tb.Text = ""
            End If
        Next
        ReorderBoxes()
    End Sub

    Private Sub LoadSites()
        ' The guard stops a second call from re-adding entries, since SortedDictionary.Add throws
        ' on a duplicate key; the list box is still rebuilt each time.
        If Not _GotSites Then
            ' still haven't gotten the sites
            If _FASSETSiteDictionary IsNot Nothing Then
                Dim fi As FASSET.SITE = Nothing
                Dim kvp As KeyValuePair(Of String, IMasterfileRetriever)
                For Each kvp In _FASSETSiteDictionary
                    fi = kvp.Value
                    _Sites.Add(fi.No, fi.Name)
                Next
            End If
        End If
        lstData.Items.Clear()
        Dim code As KeyValuePair(Of String, String)
        For Each code In _Sites
            Try
                lstData.Items.Add(code.Key & " - " & code.Value)
            Catch ex As Exception

            End Try
        Next
        _GotSites = True
    End Sub

    Private Function GetSite(ByVal SiteNum As String) As String
        Return SiteNum & " - " & _Sites.Item(SiteNum)
    End Function


    ''' <summary>
    ''' Searches only the direct children of the parent, so every qtxtData box must sit directly on
    ''' the form or the caller's CType gets Nothing.
    ''' </summary>
    Private Function GetControlByName(ByVal pobjParent As System.Windows.Forms.Control, ByVal pstrCtlName As String) As System.Windows.Forms.Control
        Dim objCtl As Control
        For Each objCtl In pobjParent.Controls
            If objCtl.Name = pstrCtlName Then Return objCtl
        Next
        Return Nothing
    End Function

    Private Sub BoxGotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles qtxtData5.GotFocus, qtxtData4.GotFocus, qtxtData3.GotFocus, qtxtData2.GotFocus, qtxtData1.GotFocus, qtxtData0.GotFocus, qtxtData6.GotFocus, qtxtData7.GotFocus, qtxtData9.GotFocus, qtxtData8.GotFocus
        Dim t As TELTANORTextBox = CType(sender, TELTANORTextBox)
        ' Takes the last character of the name as the index, e.g. "qtxtData7" gives 7, which works
        ' because the indexes are single digits.
        _CurrentTextBox = CInt(Microsoft.VisualBasic.Right(t.Name.ToString, 1))

        t.BackColor = Color.FromArgb(240, 248, 255)
    End Sub

    Private Sub DoAdd()
        Dim x As Integer

        If FindFirstOpenTextBox() <> -1 Then
            ' The loop only finds the selected row. When nothing is selected (SelectedIndex -1) or
            ' the row is already in a box, nothing is added, yet the boxes are still re-sorted.
            For x = 0 To lstData.Items.Count - 1
                If lstData.SelectedIndex = x Then
                    If Not IsValueAlreadyLoaded(lstData.Items.Item(x).ToString) Then
                        CType(GetControlByName(Me, "qtxtData" & FindFirstOpenTextBox()), TELTANORTextBox).Text = lstData.Items.Item(x).ToString
                        Exit For
                    End If
                End If
            Next
            ReorderBoxes()
            lstData.Focus()
        End If

    End Sub

    Private Sub DoRemove()
        ' Removes by the focused index, then ReorderBoxes closes the gap so the remaining picks
        ' stay packed and sorted.
        CType(GetControlByName(Me, "qtxtData" & _CurrentTextBox), TELTANORTextBox).Text = ""
        ReorderBoxes()
    End Sub

    Private Sub DoReturn()
        ' Raised before Close so handlers can still read GetReturnArray from the open form's
        ' boxes.
        RaiseEvent DataReturned()
        ' Processes pending window messages before the form closes.
        System.Windows.Forms.Application.DoEvents()
        Me.Close()
    End Sub

    Private Sub DoPrint()
        TELTANORFormPrinter.PrintForm(Me, True, True)
    End Sub

    Private Sub DoClose()
        ' Set before Close so a caller checking Canceled afterwards sees True; DoReturn leaves it
        ' False.
        _Canceled = True
        Me.Close()
    End Sub

    Private Sub tlStrpBttnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlStrpBttnReturn.Click
        DoReturn()
    End Sub

    Private Sub CancelCloseToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CancelCloseToolStripMenuItem.Click
        DoClose()
    End Sub

    Private Sub mnuAcceptData_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuAcceptData.Click
        DoReturn()
    End Sub

    Private Sub mnuClearScreen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuClearScreen.Click
        ClearBoxes()
    End Sub

    Private Sub mnuAddSite_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuAddSite.Click
        DoAdd()

    End Sub

    Private Sub mnuRemoveSite_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuRemoveSite.Click
        DoRemove()
    End Sub

    Private Sub mnuPrintScreen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuPrintScreen.Click
        DoPrint()
    End Sub

    Private Sub tlStrpBttnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlStrpBttnClose.Click
        DoClose()
    End Sub

    Private Sub tlStrpBttnClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlStrpBttnClear.Click
        ClearBoxes()
    End Sub

    Private Sub tlStrpBttnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlStrpBttnPrint.Click
        DoPrint()
    End Sub
End Class
