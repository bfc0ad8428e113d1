Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls

''' <summary>
''' The ten-slot pick lists that frmSiteSel, frmRoomSel and frmInvSetSel are made on, for the
''' master files that have no form of their own (frmTypeSel, frmBldgSel, frmDispSel). The list
''' shows the user's district's codes as "code - name"; Add puts the selected entry in the first
''' open slot unless it is already chosen, Remove clears the slot that last had focus, and the
''' slots stay sorted from slot 0. Return raises DataReturned, then GetReturnArray gives the ten
''' codes at the code width ("" for an empty slot).
''' </summary>
Friend MustInherit Class frmCodeSel

    Friend Event DataReturned()
    Private _Data() As String
    Private ReadOnly _Width As Integer
    Private ReadOnly _Codes As New SortedDictionary(Of String, String)
    Private _CurrentTextBox As Integer = 0

    Protected Sub New(ByVal title As String, ByVal noun As String, ByVal width As Integer)
        InitializeComponent()
        _Width = width
        Text = title
        mnuAdd.Text = "&Add " & noun
        mnuRemove.Text = "&Remove " & noun
        tlStrpBttnReturn.Image = TELTANORGlobal.GetTELTANORIcon("icoRETURN24").ToBitmap()
        tlStrpBttnClose.Image = TELTANORGlobal.GetTELTANORIcon("icoCANCEL24").ToBitmap()
        tlStrpBttnClear.Image = TELTANORGlobal.GetTELTANORIcon("icoERASE24").ToBitmap()
        tlStrpBttnPrint.Image = TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap()
    End Sub

    ''' <summary>The master file's records as {district, code, name}.</summary>
    Protected MustOverride Function ReadCodes() As List(Of String())

    ''' <summary>Codes for the ten slots; blank or Nothing leaves a slot empty.</summary>
    Friend Property Data() As String()
        Get
            Return _Data
        End Get
        Set(ByVal value As String())
            _Data = value
        End Set
    End Property

    Friend Function GetReturnArray() As String()
        Dim codes(9) As String
        For i As Integer = 0 To 9
            codes(i) = Strings.Left(Box(i).Text, _Width)
        Next
        Return codes
    End Function

    Private Function Box(ByVal i As Integer) As TELTANORTextBox
        Return CType(Controls("qtxtData" & i), TELTANORTextBox)
    End Function

    Private Function Texts() As String()
        Dim values(9) As String
        For i As Integer = 0 To 9
            values(i) = Box(i).Text
        Next
        Return values
    End Function

    Private Sub frmCodeSel_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        For Each rec As String() In ReadCodes()
            If rec(0) = TELTANORClass.UserDiNo AndAlso Not _Codes.ContainsKey(rec(1)) Then _Codes.Add(rec(1), rec(2))
        Next
        lstData.Items.Clear()
        For Each code As KeyValuePair(Of String, String) In _Codes
            lstData.Items.Add(code.Key & " - " & code.Value)
        Next
    End Sub

    ''' <summary>As in frmSiteSel, the first activation fills the slots from Data.</summary>
    Private Sub frmCodeSel_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        Static slotsLoaded As Boolean
        If Not slotsLoaded Then
            ClearBoxes()
            For i As Integer = 0 To 9
                Dim code As String = Trim(_Data(i))
                If _Codes.ContainsKey(code) Then Box(i).Text = code & " - " & _Codes(code)
            Next
            ReorderBoxes()
            slotsLoaded = True
        End If
        lstData.Focus()
    End Sub

    Private Sub BoxGotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles qtxtData0.GotFocus, qtxtData1.GotFocus, qtxtData2.GotFocus, qtxtData3.GotFocus, qtxtData4.GotFocus, qtxtData5.GotFocus, qtxtData6.GotFocus, qtxtData7.GotFocus, qtxtData8.GotFocus, qtxtData9.GotFocus
        _CurrentTextBox = CInt(Mid(CType(sender, Control).Name, 9))
    End Sub

    Private Sub ReorderBoxes()
        Dim chosen As New List(Of String)
        For Each t As String In Texts()
            If t <> "" Then chosen.Add(t)
        Next
        chosen.Sort(StringComparer.Ordinal)
        ClearBoxes()
        For i As Integer = 0 To chosen.Count - 1
            Box(i).Text = chosen(i)
        Next
    End Sub

    Private Sub ClearBoxes()
        For i As Integer = 0 To 9
            Box(i).Text = ""
        Next
        _CurrentTextBox = 0
    End Sub

    Private Sub DoAdd()
        Dim entry As String = CStr(lstData.SelectedItem)
        Dim open As Integer = Array.IndexOf(Texts(), "")
        If entry IsNot Nothing AndAlso open <> -1 AndAlso Array.IndexOf(Texts(), entry) = -1 Then Box(open).Text = entry
        ReorderBoxes()
        lstData.Focus()
    End Sub

    Private Sub DoRemove()
        Box(_CurrentTextBox).Text = ""
        ReorderBoxes()
    End Sub

    ''' <summary>Raised before Close, so the handler still reads the slots through GetReturnArray.</summary>
    Private Sub DoReturn()
        RaiseEvent DataReturned()
        Application.DoEvents()
        Close()
    End Sub

    Private Sub qbtnAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles qbtnAdd.Click, mnuAdd.Click
        DoAdd()
    End Sub

    Private Sub qbtnRemove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles qbtnRemove.Click, mnuRemove.Click
        DoRemove()
    End Sub

    Private Sub tlStrpBttnReturn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlStrpBttnReturn.Click, mnuAcceptData.Click
        DoReturn()
    End Sub

    Private Sub tlStrpBttnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlStrpBttnClose.Click, CancelCloseToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub tlStrpBttnClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlStrpBttnClear.Click, mnuClearScreen.Click
        ClearBoxes()
    End Sub

    Private Sub tlStrpBttnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlStrpBttnPrint.Click, mnuPrintScreen.Click
        TELTANORFormPrinter.PrintForm(Me, True, True)
    End Sub

End Class
