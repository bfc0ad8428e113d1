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
    Inherits Form

    Friend Event DataReturned()
    Private _Data() As String
    Private ReadOnly _Width As Integer
    Private ReadOnly _ReadCodes As Func(Of IEnumerable(Of String()))
    Private ReadOnly _Codes As New SortedDictionary(Of String, String)
    Private _CurrentTextBox As Integer = 0
    Friend ReadOnly lstData As New ListBox With {.Name = "lstData", .BackColor = Color.LemonChiffon, .Location = New Point(12, 101), .Size = New Size(306, 264), .Sorted = True, .ScrollAlwaysVisible = True}
    Friend ReadOnly qbtnAdd As New TELTANORCommandButton With {.Name = "qbtnAdd", .Text = "Add", .Location = New Point(324, 101), .Size = New Size(92, 27)}
    Friend ReadOnly qbtnRemove As New TELTANORCommandButton With {.Name = "qbtnRemove", .Text = "Remove", .Location = New Point(324, 134), .Size = New Size(92, 27)}

    ''' <param name="readCodes">The master file's records as {district, code, name}.</param>
    Protected Sub New(ByVal title As String, ByVal noun As String, ByVal width As Integer, ByVal readCodes As Func(Of IEnumerable(Of String())))
        _Width = width
        _ReadCodes = readCodes
        Text = title
        ClientSize = New Size(729, 442)
        Dim menu As New MenuStrip With {.Name = "MenuStrip1"}
        Dim fileMenu As New ToolStripMenuItem("&File")
        fileMenu.DropDownItems.Add(MenuItem("CancelCloseToolStripMenuItem", "&Cancel / Close", Keys.F12, AddressOf DoClose))
        Dim options As New ToolStripMenuItem("&Options")
        options.DropDownItems.AddRange({MenuItem("mnuAcceptData", "Accept &Data", Keys.F2, AddressOf DoReturn),
            MenuItem("mnuClearScreen", "&Clear Screen", Keys.Shift Or Keys.F2, AddressOf ClearBoxes), New ToolStripSeparator(),
            MenuItem("mnuAdd", "&Add " & noun, Keys.Control Or Keys.F6, AddressOf DoAdd),
            MenuItem("mnuRemove", "&Remove " & noun, Keys.Control Or Keys.R, AddressOf DoRemove), New ToolStripSeparator(),
            MenuItem("mnuPrintScreen", "&Print Screen", Keys.F11, AddressOf DoPrint)})
        menu.Items.AddRange({fileMenu, options})
        Dim bar As New ToolStrip With {.Name = "Toolbar1", .ImageScalingSize = New Size(24, 24)}
        bar.Items.AddRange({BarButton("tlStrpBttnReturn", "Return Codes to Selection [F2]", "icoRETURN24", AddressOf DoReturn),
            BarButton("tlStrpBttnClose", "Close/Cancel [F12]", "icoCANCEL24", AddressOf DoClose),
            BarButton("tlStrpBttnClear", "Clear Selection [Shift + F2]", "icoERASE24", AddressOf ClearBoxes), New ToolStripSeparator(),
            BarButton("tlStrpBttnPrint", "Print Screen [F11]", "icoPRINTSCREEN24", AddressOf DoPrint)})
        For i As Integer = 0 To 9
            Dim tb As New TELTANORTextBox With {.Name = "qtxtData" & i, .Editable = False, .Location = New Point(422, 101 + 26 * i), .Size = New Size(295, 20)}
            AddHandler tb.GotFocus, AddressOf BoxGotFocus
            Controls.Add(tb)
        Next
        AddHandler qbtnAdd.Click, Sub() DoAdd()
        AddHandler qbtnRemove.Click, Sub() DoRemove()
        Controls.AddRange({lstData, qbtnAdd, qbtnRemove, bar, menu})
        MainMenuStrip = menu
    End Sub

    Private Shared Function MenuItem(ByVal name As String, ByVal text As String, ByVal keys As Keys, ByVal action As Action) As ToolStripMenuItem
        Dim item As New ToolStripMenuItem(text) With {.Name = name, .ShortcutKeys = keys}
        AddHandler item.Click, Sub() action()
        Return item
    End Function

    Private Shared Function BarButton(ByVal name As String, ByVal tip As String, ByVal icon As String, ByVal action As Action) As ToolStripButton
        Dim item As New ToolStripButton(tip) With {.Name = name, .DisplayStyle = ToolStripItemDisplayStyle.Image, .Image = TELTANORGlobal.GetTELTANORIcon(icon).ToBitmap()}
        AddHandler item.Click, Sub() action()
        Return item
    End Function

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
        Return Texts().Select(Function(t) Strings.Left(t, _Width)).ToArray()
    End Function

    Private Function Box(ByVal i As Integer) As TELTANORTextBox
        Return CType(Controls("qtxtData" & i), TELTANORTextBox)
    End Function

    Private Function Texts() As String()
        Return Enumerable.Range(0, 10).Select(Function(i) Box(i).Text).ToArray()
    End Function

    Private Sub frmCodeSel_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        For Each rec As String() In _ReadCodes()
            If rec(0) = TELTANORClass.UserDiNo AndAlso Not _Codes.ContainsKey(rec(1)) Then _Codes.Add(rec(1), rec(2))
        Next
        lstData.Items.Clear()
        For Each code As KeyValuePair(Of String, String) In _Codes
            lstData.Items.Add(code.Key & " - " & code.Value)
        Next
    End Sub

    ''' <summary>As in frmSiteSel, every activation reloads the slots from Data.</summary>
    Private Sub frmCodeSel_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        ClearBoxes()
        For i As Integer = 0 To 9
            Dim code As String = Trim(_Data(i))
            If _Codes.ContainsKey(code) Then Box(i).Text = code & " - " & _Codes(code)
        Next
        ReorderBoxes()
        lstData.Focus()
    End Sub

    Private Sub BoxGotFocus(ByVal sender As Object, ByVal e As EventArgs)
        _CurrentTextBox = CInt(Mid(CType(sender, Control).Name, 9))
    End Sub

    Private Sub ReorderBoxes()
        Dim chosen As List(Of String) = Texts().Where(Function(t) t <> "").OrderBy(Function(t) t, StringComparer.Ordinal).ToList()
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
        If entry IsNot Nothing AndAlso open <> -1 AndAlso Not Texts().Contains(entry) Then Box(open).Text = entry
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

    Private Sub DoPrint()
        TELTANORFormPrinter.PrintForm(Me, True, True)
    End Sub

    Private Sub DoClose()
        Close()
    End Sub

End Class
