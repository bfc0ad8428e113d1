
''' <summary>The pick lists, opened from the buttons of the screens that use them.</summary>
<Collection("program")>
Public Class PickListTests
    Implements IDisposable

    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance

    ''' <summary>Clicks the screen's button and gives the pick list it opens.</summary>
    Private Shared Function OpenList(ByVal panel As Control, ByVal button As String) As Form
        Dim before As Form() = Application.OpenForms.Cast(Of Form).ToArray()
        CType(panel.Controls.Find(button, True).Single(), Button).PerformClick()
        Application.DoEvents()
        Dim f As Form = Application.OpenForms.Cast(Of Form).Single(Function(x) Not before.Contains(x))
        ' There is no window manager under Xvfb to activate the shown form, so send what it would.
        Send(f, &H6, Keys.None)
        Return f
    End Function

    ''' <summary>A control, or a toolbar or menu item, of the form by name (the first of the names that exists).</summary>
    Private Shared Function Find(ByVal f As Form, ParamArray names() As String) As Object
        For Each name As String In names
            Dim ctls() As Control = f.Controls.Find(name, True)
            If ctls.Length > 0 Then Return ctls(0)
            For Each strip As ToolStrip In f.Controls.OfType(Of ToolStrip)()
                Dim items() As ToolStripItem = strip.Items.Find(name, True)
                If items.Length > 0 Then Return items(0)
            Next
        Next
        Return Nothing
    End Function

    Private Shared Function Slots(ByVal f As Form) As String()
        Return Enumerable.Range(0, 10).Select(Function(i) Find(f, "qtxtData" & i, "qlstbx" & i)).
            Select(Function(c) If(TypeOf c Is ListBox, If(CType(c, ListBox).Items.Cast(Of Object).FirstOrDefault(), "").ToString(), CType(c, Control).Text)).ToArray()
    End Function

    Private Shared Sub AddEntry(ByVal f As Form, ByVal entry As String)
        Dim list As ListBox = CType(Find(f, "lstData", "qlstBxFrom"), ListBox)
        list.ClearSelected()
        list.SelectedItem = entry
        CType(Find(f, "qbtnAdd", "qbttnAdd"), Button).PerformClick()
        Application.DoEvents()
    End Sub

    Private Shared Sub Send(ByVal f As Form, ByVal msg As Integer, ByVal keys As Keys)
        GetType(Control).GetMethod("WndProc", Hidden).Invoke(f, New Object() {Message.Create(f.Handle, msg, New IntPtr(If(msg = &H6, 1, keys And Keys.KeyCode)), IntPtr.Zero)})
        Application.DoEvents()
    End Sub

    ''' <summary>The list loses the focus to another window and gets it back (WM_ACTIVATE inactive, then active).</summary>
    Private Shared Sub Reactivate(ByVal f As Form)
        For Each state As Integer In {0, 1}
            GetType(Control).GetMethod("WndProc", Hidden).Invoke(f, New Object() {Message.Create(f.Handle, &H6, New IntPtr(state), IntPtr.Zero)})
        Next
        Application.DoEvents()
    End Sub

    Private Shared Sub Press(ByVal f As Form, ByVal keys As Keys)
        Dim msg As Message = Message.Create(f.Handle, &H100, New IntPtr(keys And Keys.KeyCode), IntPtr.Zero)
        GetType(Form).GetMethod("ProcessCmdKey", Hidden).Invoke(f, New Object() {msg, keys})
        Application.DoEvents()
    End Sub

    Private Shared Function Blanks(ByVal n As Integer) As String()
        Return Enumerable.Repeat("", n).ToArray()
    End Function

    ''' <summary>
    ''' Add keeps the slots sorted without repeats, Remove clears the slot picked, Return hands the
    ''' codes to the screen's boxes; reopened, the list shows them, and Clear empties every slot.
    ''' </summary>
    <Theory>
    <InlineData("FAI110", "qbtnSiteSel", "qtxtSite", "0001 - MAIN HIGH SCHOOL", "0002 - LINCOLN ELEMENTARY", "0003 - DISTRICT OFFICE")>
    <InlineData("FAI110", "qbtnRoomSel", "qtxtRoom", "RM000101 - ROOM 101", "RM000102 - ROOM 102", "RM000201 - LIBRARY")>
    <InlineData("FAI091", "qbtnInvSel", "qtxtSet", "INV001 - FALL INVENTORY", "INV002 - SPRING INVENTORY", "INV003 - YEAR END INVENTORY")>
    <InlineData("FAI110", "qbtnBldgSel", "qtxtBldg", "BLDG0001 - MAIN BUILDING", "BLDG0002 - GYMNASIUM", "BLDG0003 - PORTABLE A")>
    Public Sub PickListAddsRemovesClearsAndReturnsCodes(ByVal id As String, ByVal button As String, ByVal boxes As String, ByVal e1 As String, ByVal e2 As String, ByVal e3 As String)
        Dim panel As Control = OpenReport(id).Controls.OfType(Of UserControl).Single()
        Dim f As Form = OpenList(panel, button)
        Assert.True(f.Controls.Find("ssStatusManager", False).Length <= 1, "one set of status strips")
        For Each entry As String In {e2, e3, e1, e1}
            AddEntry(f, entry)
        Next
        Reactivate(f) ' the picks stay
        Assert.Equal({e1, e2, e3, ""}, Slots(f).Take(4))

        CType(Find(f, "qtxtData1"), Control).Focus()
        Application.DoEvents()
        CType(Find(f, "qbtnRemove"), Button).PerformClick()
        Assert.Equal({e1, e3, ""}, Slots(f).Take(3))
        CType(Find(f, "tlStrpBttnReturn"), ToolStripItem).PerformClick()
        Assert.False(f.Visible)
        Dim code = Function(e As String) e.Substring(0, e.IndexOf(" - "))
        Assert.Equal({code(e1), code(e3), ""}, {"01", "02", "03"}.Select(Function(n) Trim(panel.Controls.Find(boxes & n, True).Single().Text)))

        f = OpenList(panel, button)
        Assert.Equal({e1, e3, ""}, Slots(f).Take(3))
        ' A second click while the list is open closes it and opens a new one.
        Dim again As Form = OpenList(panel, button)
        Assert.True(f.IsDisposed)
        CType(Find(again, "tlStrpBttnClear"), ToolStripItem).PerformClick()
        Assert.Equal(Blanks(10), Slots(again))
    End Sub

    ''' <summary>The range pick list of FAS127: sorts, keeps slots in place, clears and closes.</summary>
    <Fact>
    Public Sub MasterFileSelectAsTheRangeScreenOpensItSortsClearsAndCloses()
        Dim panel As Control = OpenReport("FAS127").FAS127
        Dim f As frmMasterFileSelect = CType(OpenList(panel, "btnCategorySelections"), frmMasterFileSelect)
        Assert.True(f.Controls.Find("ssStatusManager", False).Length <= 1, "one set of status strips")
        Dim list = Function() f.qlstBxFrom.Items.Cast(Of String).Select(Function(s) s.Substring(0, 2)).ToArray()
        Assert.Equal({"01", "02", "03", "04", "05"}, list())

        f.tsbSortbyDesc.PerformClick()
        Assert.Equal({"02", "05", "03", "01", "04"}, list())
        f.tlStrpMnItmSortByAlpha.PerformClick()
        Assert.Equal({"01", "02", "03", "04", "05"}, list())
        f.ToolStripMenuItem1.PerformClick()
        Assert.Equal({"02", "05", "03", "01", "04"}, list())
        f.tlStrpBttnSortByAlpha.PerformClick()
        Assert.Equal({"01", "02", "03", "04", "05"}, list())

        ' As a range (MFasRange) the slots keep their places: Remove leaves a hole, Add fills it, duplicates allowed.
        AddEntry(f, "01 - LAND")
        AddEntry(f, "03 - EQUIPMENT")
        f.qlstbx1.Focus()
        f.qbttnRemove.PerformClick()
        AddEntry(f, "01 - LAND")
        Assert.Equal({"01 - LAND", "01 - LAND", ""}, Slots(f).Take(3))

        Press(f, Keys.Shift Or Keys.F1)
        Assert.Equal(Blanks(10), Slots(f))
        Press(f, Keys.F12)
        Assert.False(f.Visible)
        Assert.Equal("", panel.Controls.Find("qtxtCatFrom1", True).Single().Text)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAllForms()
    End Sub

End Class
