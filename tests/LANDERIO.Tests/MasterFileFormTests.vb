Imports TELTANORSystem.TELTANORNetBase

''' <summary>
''' This class joins the "program" collection, so its tests run serially with the other classes that
''' share the program's static state.
''' </summary>
<Collection("program")>
Public Class MasterFileFormTests
    Implements IDisposable

    ''' <summary>Starts the program, sets the mode in the main window and opens the task's node from its tree.</summary>
    Private Shared Function OpenFromTree(ByVal task As String, ByVal mode As Program_Modes) As Form
        StartProgram()
        Dim main As frmMain = EntryPoint._mainForm
        ' LoadOptions fills the options tree before it is searched.
        main.LoadOptions()
        ' The mode is set before the node opens, so the opened form takes it from the main window.
        main.ProgMode = mode
        Dim node As LinkNode = main.tvwOptions.Nodes.Cast(Of TreeNode).SelectMany(Function(h) h.Nodes.Cast(Of LinkNode)).First(Function(n) Trim(n.ModuleOrTaskName) = task)
        main.OpenNode(node)
        Application.DoEvents()
        Dim form As Form = Application.OpenForms.Cast(Of Form).Last()
        form.Refresh()
        ' Refresh and DoEvents let the form handle pending paint and other messages before its
        ' state is read.
        Application.DoEvents()
        Return form
    End Function

    Private Shared Function Item(ByVal form As Form, ByVal name As String) As ToolStripItem
        ' MenuStrip and StatusStrip derive from ToolStrip, so this also collects menu headers and
        ' status labels, but only from strips placed directly on the form.
        Dim items As List(Of ToolStripItem) = form.Controls.OfType(Of ToolStrip).SelectMany(Function(s) s.Items.Cast(Of ToolStripItem)).ToList()
        ' Adds one level of drop-down entries under each menu item; First throws if the name is
        ' still not found.
        items.AddRange(items.OfType(Of ToolStripMenuItem).SelectMany(Function(m) m.DropDownItems.Cast(Of ToolStripItem)).ToList())
        Return items.First(Function(i) i.Name = name)
    End Function

    ''' <summary>A key as the user presses it: a key-down message through the form's pre-processing (menu shortcuts).</summary>
    Private Shared Sub PressKey(ByVal form As Form, ByVal key As Keys)
        ' &H100 is the key-down message, carrying the key code as wParam; PreProcessMessage gives
        ' the form's shortcut handling a chance to act on it.
        Dim msg As Message = Message.Create(form.Handle, &H100, New IntPtr(CInt(key)), IntPtr.Zero)
        form.PreProcessMessage(msg)
        Application.DoEvents()
    End Sub

    Private Shared Function Pages() As String()
        ' Print output is counted as print-*.png images in the folder named by the environment
        ' variable.
        Return Directory.GetFiles(Environment.GetEnvironmentVariable("LANDERIO_DATA"), "print-*.png")
    End Function

    ''' <summary>
    ''' The nine rows open nine master-file tasks, three in each mode.
    ''' </summary>
    <Theory>
    <InlineData("ATYPMF", "frmATYPmf", Program_Modes.Inspect)>
    <InlineData("BLDGMF", "frmBLDGmf", Program_Modes.ChangeRecord)>
    <InlineData("CATMF", "frmCATmf", Program_Modes.Add)>
    <InlineData("CONCMF", "frmCONCmf", Program_Modes.Inspect)>
    <InlineData("DISPMF", "frmDISPmf", Program_Modes.ChangeRecord)>
    <InlineData("DISTMF", "frmDISTmf", Program_Modes.Add)>
    <InlineData("LOCNMF", "frmLOCNmf", Program_Modes.Inspect)>
    <InlineData("ODOMF", "frmODOmf", Program_Modes.ChangeRecord)>
    <InlineData("ROOMMF", "frmROOMmf", Program_Modes.Add)>
    Public Sub OpensFromItsNodeInTheMainFormsMode(ByVal task As String, ByVal formName As String, ByVal mode As Program_Modes)
        Dim form As Form = OpenFromTree(task, mode)
        Assert.Equal(formName, form.GetType().Name)
        Dim nodeText As String = Trim(EntryPoint._mainForm.tvwOptions.Nodes.Cast(Of TreeNode).SelectMany(Function(h) h.Nodes.Cast(Of LinkNode)).First(Function(n) Trim(n.ModuleOrTaskName) = task).Text)
        Assert.StartsWith("Fixed Asset Inventory - " & nodeText, form.Text)
        Assert.Contains("01 - SAMPLE UNIFIED SCHOOL DISTRICT", form.Text)
        Assert.Equal(Now.ToShortDateString(), Item(form, "tslDate").Text)
        Assert.True(Date.TryParse(Item(form, "tslTime").Text, New Date()))
        Assert.Equal("Yr: 2026 Dist: 01 Site: 0001", Item(form, "tslInfo").Text)
        ' The mode serves as an index (Inspect 0, ChangeRecord 1, Add 2), matching the three
        ' labels.
        Assert.Equal({"Inspect", "Change", "Add"}(mode), Item(form, "tslMode").Text)
        ' Save follows the mode (write access is on); Clear is only shown in Add mode.
        Assert.Equal(mode <> Program_Modes.Inspect, Item(form, "tsbSave").Enabled AndAlso Item(form, "tsmSaveClose").Enabled)
        Assert.Equal(mode = Program_Modes.Add, Item(form, "tsbClear").Available AndAlso Item(form, "tsmClear").Available)
        ' Clear starts disabled even where it is shown.
        Assert.False(Item(form, "tsbClear").Enabled)
        form.Close()
    End Sub

    <Theory>
    <InlineData(Program_Modes.ChangeRecord)>
    <InlineData(Program_Modes.Add)>
    Public Sub WithoutWriteAccessSaveStaysDisabled(ByVal mode As Program_Modes)
        ' Write access stays off for this test only, because Dispose turns it back on.
        TELTANORGlobal.GlobalWriteAccess = False
        Dim form As Form = OpenFromTree("BLDGMF", mode)
        For Each name As String In {"tsbSave", "tsbSaveClose", "tsmSave", "tsmSaveClose"}
            ' The item name is passed as the message, so a failure shows which item was enabled.
            Assert.False(Item(form, name).Enabled, name)
        Next
        ' Whether Clear is shown still follows the mode alone.
        Assert.Equal(mode = Program_Modes.Add, Item(form, "tsbClear").Available)
        form.Close()
    End Sub

    <Fact>
    Public Sub PrintWritesTheFormThroughThePrinterFromToolbarAndF11()
        Dim form As Form = OpenFromTree("ROOMMF", Program_Modes.Inspect)
        ' The folder must hold no pages at the start, so the single page found below belongs to
        ' this print.
        Assert.Empty(Pages())
        Item(form, "tsbPrintForm").PerformClick()
        Dim page As String = Assert.Single(Pages())
        Assert.Contains("print-frmROOMmf-", page)
        Using image As New System.Drawing.Bitmap(page)
            Assert.Equal(form.ClientSize.Width, image.Width)
            ' The image is as wide as the form's client area and taller than it.
            Assert.True(image.Height > form.ClientSize.Height)
        End Using
        ' F11 prints the same way as the toolbar button and adds a second page.
        PressKey(form, Keys.F11)
        Assert.Equal(2, Pages().Length)
        form.Close()
    End Sub

    <Fact>
    Public Sub CloseFromToolbarAndF12()
        Dim form As Form = OpenFromTree("CATMF", Program_Modes.ChangeRecord)
        Item(form, "tsbClose").PerformClick()
        Assert.True(form.IsDisposed)
        form = OpenFromTree("DISPMF", Program_Modes.Inspect)
        ' F12 closes the form, as the toolbar Close does.
        PressKey(form, Keys.F12)
        Assert.True(form.IsDisposed)
    End Sub

    ''' <summary>
    ''' xUnit disposes the class after each test, which restores write access and closes any window
    ''' still open so the next test starts without them.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        TELTANORGlobal.GlobalWriteAccess = True
        ' ToList copies the open-forms list first, because closing forms changes OpenForms while
        ' it is being walked.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub

End Class
