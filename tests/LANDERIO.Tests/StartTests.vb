Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases.FASSET

''' <summary>
''' Classes in the "program" collection run one at a time, because they share EntryPoint's static
''' state and the open forms.
''' </summary>
<Collection("program")>
Public Class StartTests

    <Fact>
    Public Sub StartSignsInLoadsMasterFilesAndRetrievesTheMenu()
        StartProgram()
        Assert.Equal("FAUSER", TELTANORClass.UserName)
        Assert.Equal("01", TELTANORClass.UserDiNo)
        ' The site dictionary's key is the district followed by the site number.
        Assert.Equal("MAIN HIGH SCHOOL", CType(_FASSETSiteDictionary("010001"), SITE).Name)
        Assert.Equal(5, _FASSETCategoryDictionary.Count)
        Assert.Equal(4, EntryPoint._dtFassetSite.Rows.Count)
        ' Row 1 is the second category row.
        Assert.Equal("02", EntryPoint._dtFassetCategory.Rows(1)("No"))

        Dim nodes() As LinkNode = LinkNode.RetrieveAll(EntryPoint._MySocketProxy)
        Assert.NotNull(nodes)
        Dim fas070 As LinkNode = nodes.First(Function(n) Trim(n.ModuleOrTaskName) = "FAS070")
        Assert.Equal("Fixed Asset Report", Trim(fas070.Description))
        Assert.True(fas070.IsTask())
        Dim retired As LinkNode = nodes.First(Function(n) Trim(n.ModuleOrTaskName) = "FAS999")
        ' FAS999 is in the retrieved menu but is filtered out from display, and the tree check
        ' below confirms it is missing there.
        Assert.False(LinkNode.ShouldLinkNodeBeDisplayed(retired))
    End Sub

    <Fact>
    Public Sub MainWindowShowsTheSecuredTreeAndTheStatus()
        StartProgram()
        Dim main As frmMain = EntryPoint._mainForm
        main.Show()
        Application.DoEvents()
        ' The tree has two levels, headings and then LinkNode options, and only the second level
        ' is gathered.
        Dim options = main.tvwOptions.Nodes.Cast(Of TreeNode).SelectMany(Function(h) h.Nodes.Cast(Of LinkNode)).ToList()
        Assert.Contains(options, Function(n) Trim(n.ModuleOrTaskName) = "IMPORT")
        Assert.DoesNotContain(options, Function(n) Trim(n.ModuleOrTaskName) = "FAS999")
        ' With the sample security, FAS300 is shown but disabled, and DISTMF can be opened but not
        ' written.
        Assert.False(options.First(Function(n) Trim(n.ModuleOrTaskName) = "FAS300").Enabled)
        Assert.True(options.First(Function(n) Trim(n.ModuleOrTaskName) = "DISTMF").Enabled)
        Assert.False(options.First(Function(n) Trim(n.ModuleOrTaskName) = "DISTMF").Writable)
        Assert.Contains("01 SAMPLE UNIFIED SCHOOL DISTRICT", main.Text)

        ' Entry 1 of the mode list selects ChangeRecord.
        main.cboMode.SelectedIndex = 1
        Assert.Equal(Program_Modes.ChangeRecord, main.ProgMode)
        main.Close()
    End Sub

    <Fact>
    Public Sub UnknownRequestEndsInTheCallersErrorPath()
        Dim folder As String = StartProgram()
        ' Deleting menu.txt after the start leaves the menu retrieval below with no records to
        ' return.
        File.Delete(Path.Combine(folder, "menu.txt"))
        Dim errors As New List(Of String)
        Dim onError As MySocketCallBack.NotifyErrorInfoEventHandler = Sub(s As Object, ByRef n As Integer, d As String) errors.Add(d)
        AddHandler EntryPoint._SCB.NotifyErrorInfo, onError
        Try
            Dim proxy = EntryPoint._MySocketProxy
            Dim task As New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerTaskInfo("FA01", "NOSUCH", "GENERAL")
            proxy.SendCommand(task, New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo(task, "10", "01", "00", "N", ""))
            ' The error comes back through the callback event, so messages are pumped for up to 5
            ' seconds until it is raised.
            Dim until As Date = Now.AddSeconds(5)
            While errors.Count = 0 AndAlso Now < until
                Application.DoEvents()
            End While
            Assert.Single(errors)
            ' With no menu records, the retrieval returns Nothing rather than waiting for ever.
            Assert.Null(LinkNode.RetrieveAll(proxy))
        Finally
            ' The handler is removed even when an assert fails, since _SCB outlives this test.
            RemoveHandler EntryPoint._SCB.NotifyErrorInfo, onError
        End Try
    End Sub

End Class
