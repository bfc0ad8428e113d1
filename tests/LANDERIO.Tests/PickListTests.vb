
<Collection("program")>
Public Class PickListTests

    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance

    ''' <summary>Opens a pick list as its callers do: Data set, DataReturned and FormClosed handled, Show.</summary>
    Private Shared Function Open(ByVal formName As String, ByVal masterFileID As String, ByVal data() As String, ByVal returned As List(Of String()), Optional ByVal setup As Action(Of Form) = Nothing) As Form
        Dim t As Type = GetType(frmSiteSel).Assembly.GetType("LANDERIO." & formName)
        Dim f As Form = CType(Activator.CreateInstance(t), Form)
        t.GetProperty("Data", Hidden).SetValue(f, data)
        If masterFileID IsNot Nothing Then t.GetProperty("MasterFileID", Hidden).SetValue(f, masterFileID)
        Dim onReturn As Action = Sub() returned.Add(CType(t.GetMethod("GetReturnArray", Hidden).Invoke(f, Nothing), String()))
        Dim ev As EventInfo = t.GetEvent("DataReturned", Hidden)
        ev.GetAddMethod(True).Invoke(f, {[Delegate].CreateDelegate(ev.EventHandlerType, onReturn.Target, onReturn.Method)})
        If setup IsNot Nothing Then setup(f)
        f.Show()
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

    Private Shared Sub Press(ByVal f As Form, ByVal keys As Keys)
        Dim msg As Message = Message.Create(f.Handle, &H100, New IntPtr(keys And Keys.KeyCode), IntPtr.Zero)
        GetType(Form).GetMethod("ProcessCmdKey", Hidden).Invoke(f, New Object() {msg, keys})
        Application.DoEvents()
    End Sub

    Private Shared Function Blanks(ByVal n As Integer) As String()
        Return Enumerable.Repeat("", n).ToArray()
    End Function

    <Theory>
    <InlineData("frmSiteSel", Nothing, "0001 - MAIN HIGH SCHOOL", "0002 - LINCOLN ELEMENTARY", "0003 - DISTRICT OFFICE", 4)>
    <InlineData("frmRoomSel", Nothing, "RM000101 - ROOM 101", "RM000102 - ROOM 102", "RM000201 - LIBRARY", 8)>
    <InlineData("frmInvSetSel", Nothing, "INV001 - FALL INVENTORY", "INV002 - SPRING INVENTORY", "INV003 - YEAR END INVENTORY", 6)>
    <InlineData("frmTypeSel", Nothing, "AUDI - AUDIO VISUAL", "COMP - COMPUTER EQUIPMENT", "FURN - FURNITURE", 4)>
    <InlineData("frmBldgSel", Nothing, "BLDG0001 - MAIN BUILDING", "BLDG0002 - GYMNASIUM", "BLDG0003 - PORTABLE A", 8)>
    <InlineData("frmDispSel", Nothing, "SCRAPD - SCRAPPED", "SOLDAU - SOLD AT AUCTION", "STOLEN - STOLEN", 6)>
    <InlineData("frmMasterFileSelect", "location", "0001 - MAIN HIGH SCHOOL", "0002 - LINCOLN ELEMENTARY", "0003 - DISTRICT OFFICE", 4)>
    <InlineData("frmMasterFileSelect", "category", "01 - LAND", "02 - BUILDINGS", "03 - EQUIPMENT", 2)>
    <InlineData("frmMasterFileSelect", "building", "BLDG0001 - MAIN BUILDING", "BLDG0002 - GYMNASIUM", "BLDG0003 - PORTABLE A", 8)>
    Public Sub PickListShowsAddsRemovesClearsAndReturnsCodes(ByVal formName As String, ByVal masterFileID As String, ByVal e1 As String, ByVal e2 As String, ByVal e3 As String, ByVal width As Integer)
        StartProgram()
        Dim c1 = e1.Substring(0, width), c2 = e2.Substring(0, width)
        Dim size As Integer = If(masterFileID Is Nothing, 10, 20)
        Dim data() As String = Blanks(size)
        data(0) = c2 : data(2) = c1
        Dim returned As New List(Of String())
        Dim f As Form = Open(formName, masterFileID, data, returned)
        Assert.True(f.Controls.Find("ssStatusManager", False).Length <= 1, "one set of status strips")
        Assert.Equal({e1, e2, ""}, Slots(f).Take(3))

        AddEntry(f, e3)
        AddEntry(f, e1)
        Assert.Equal({e1, e2, e3, ""}, Slots(f).Take(4))

        CType(Find(f, "qtxtData1", "qlstbx1"), Control).Focus()
        Application.DoEvents()
        CType(Find(f, "qbtnRemove", "qbttnRemove"), Button).PerformClick()
        Assert.Equal({e1, e3, ""}, Slots(f).Take(3))

        CType(Find(f, "tlStrpBttnReturn"), ToolStripItem).PerformClick()
        Dim expected() As String = Blanks(size)
        expected(0) = c1 : expected(1) = e3.Substring(0, width)
        Assert.Equal(expected, returned.Single().Take(size))
        Assert.False(f.Visible)

        f = Open(formName, masterFileID, data, returned)
        CType(Find(f, "tlStrpBttnClear"), ToolStripItem).PerformClick()
        Assert.Equal(Blanks(10), Slots(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub MasterFileSelectAsTheRangeScreenOpensItSortsClearsAndCloses()
        StartProgram()
        Dim data() As String = Blanks(20)
        data(0) = "01" : data(1) = "03"
        Dim returned As New List(Of String())
        Dim asRange As Action(Of Form) = Sub(m)
                                              CType(m, frmMasterFileSelect).MFasRange = True
                                              CType(m, frmMasterFileSelect).AllowDups = True
                                          End Sub
        Dim f As frmMasterFileSelect = CType(Open("frmMasterFileSelect", "category", data, returned, asRange), frmMasterFileSelect)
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
        f.qlstbx1.Focus()
        f.qbttnRemove.PerformClick()
        AddEntry(f, "01 - LAND")
        Assert.Equal({"01 - LAND", "01 - LAND", ""}, Slots(f).Take(3))

        Press(f, Keys.Shift Or Keys.F1)
        Assert.Equal(Blanks(10), Slots(f))
        Press(f, Keys.F12)
        Assert.False(f.Visible)
        Assert.Empty(returned)
    End Sub

End Class
