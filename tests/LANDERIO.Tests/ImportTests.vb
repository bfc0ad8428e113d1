Imports TELTANORSystem.TELTANORNetBase

''' <summary>
''' The "program" collection makes xUnit run these tests one at a time rather than in parallel with
''' the other classes in it, because they all drive the same main window, open-forms list and data
''' folder.
''' </summary>
<Collection("program")>
Public Class ImportTests

    ''' <summary>
    ''' OpenImport sets this folder from StartProgram, and ImportFile and Store read and write files
    ''' in it, so every test must call OpenImport before using them.
    ''' </summary>
    Private _folder As String

    ''' <summary>Starts the program and opens the import from the main window's tree.</summary>
    Private Function OpenImport() As frmFASImport
        _folder = StartProgram()
        Dim main As frmMain = EntryPoint._mainForm
        main.Show()
        ' DoEvents lets the newly shown main window handle its pending messages before its tree is
        ' searched.
        Application.DoEvents()
        ' Searches the children of each top node for the link whose trimmed task name is IMPORT;
        ' First throws if there is none, which fails the test at once.
        main.OpenNode(main.tvwOptions.Nodes.Cast(Of TreeNode).SelectMany(Function(h) h.Nodes.Cast(Of LinkNode)).First(Function(n) Trim(n.ModuleOrTaskName) = "IMPORT"))
        ' Closing the main window leaves the import window open, and the next line takes the most
        ' recently opened one from the open forms.
        main.Close()
        Return Application.OpenForms.OfType(Of frmFASImport).Last()
    End Function

    Private Shared Function Headers(ByVal frm As frmFASImport) As String
        ' Joins header texts in DisplayIndex order, the order on screen, because moving a column
        ' changes its DisplayIndex but not its place in Columns; the update layout, for example,
        ' gives "Status,ASSET".
        Return String.Join(",", frm.grdMain.Columns.Cast(Of DataGridViewColumn).OrderBy(Function(c) c.DisplayIndex).Select(Function(c) c.HeaderText))
    End Function

    Private Shared Function Column(ByVal frm As frmFASImport, ByVal col As Integer) As String()
        ' Returns one value per row from the given cell index: 0 is Status, and in the add layout
        ' 1 is TAG and 2 is ASSET.
        Return frm.grdMain.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(col).Value)).ToArray()
    End Function

    ''' <summary>Runs answer on the next modal window, once it is up.</summary>
    Private Shared Sub OnNextDialog(ByVal answer As Action(Of Form))
        ' A Windows Forms timer ticks on the UI thread, so it keeps firing inside the nested
        ' message loop of a modal ShowDialog. That is how it reaches a dialog opened by a blocking
        ' PerformClick, so it must be started before the click.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim dlg As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal)
                               ' While no modal form is open the tick does nothing, and the timer
                               ' tries again 100 ms later.
                               If dlg Is Nothing Then Return
                               ' The timer is disposed before answering, so each call answers
                               ' exactly one dialog.
                               t.Dispose()
                               answer(dlg)
                           End Sub
        t.Start()
    End Sub

    Private Shared Sub Answer(ByVal result As DialogResult)
        ' Setting DialogResult on a modal form closes it and makes ShowDialog return that value to
        ' the code that opened it.
        OnNextDialog(Sub(dlg) dlg.DialogResult = result)
    End Sub

    ''' <summary>Writes a fixed-length file (a header line, then the lines) and imports it.</summary>
    Private Sub ImportFile(ByVal frm As frmFASImport, ParamArray lines() As String)
        Dim file As String = Path.Combine(_folder, "upload.txt")
        ' The first line is a fixed header, so each given line becomes one grid row, in the given
        ' order.
        IO.File.WriteAllLines(file, {"HEADER LINE"}.Concat(lines))
        frm.grdMain.ImportFileLocation = file
        ' Bulk import reads ImportFileLocation, so that property must be set before the click.
        frm.tsbBulkImport.PerformClick()
    End Sub

    ''' <summary>Opens Configure Import, runs the steps on it, and saves.</summary>
    Private Shared Sub Configure(ByVal frm As frmFASImport, ByVal steps As Action(Of frmConfigureFASImport))
        ' This is armed before the menu click because the click blocks while the configure dialog
        ' is open; the steps run inside that dialog's loop, and Save ends it so the click can
        ' return.
        OnNextDialog(Sub(dlg)
                         Dim c = CType(dlg, frmConfigureFASImport)
                         steps(c)
                         c.btnSave.PerformClick()
                     End Sub)
        frm.tsmConfigureSearch.PerformClick()
    End Sub

    Private Shared Sub Pick(ByVal list As ListBox, ByVal shortName As String)
        ' The match needs the short name followed by a space, so "COST" cannot pick an item whose
        ' name merely starts with COST. With no match FindIndex gives -1, which leaves nothing
        ' selected.
        list.SelectedIndex = list.Items.Cast(Of String).ToList().FindIndex(Function(s) s.StartsWith(shortName & " "))
    End Sub

    Private Function Store() As String()
        Return IO.File.ReadAllLines(Path.Combine(_folder, "assets.txt"))
    End Function

    Private Shared Function Asset(ByVal tag As String, ByVal site As String, ByVal desc As String, ByVal catg As String, ByVal cost As String) As String
        ' Builds one add-layout line: 8 characters of tag, 10 blanks where ASSET falls, the site
        ' as given, then 30, 4 and 9 characters with the cost right-aligned. For example, T100
        ' with cost 1500 starts "T100" plus four spaces, ends "     1500", and is 65 characters in
        ' all.
        Return tag.PadRight(8) & Space(10) & site & desc.PadRight(30) & catg.PadRight(4) & cost.PadLeft(9)
    End Function

    <Fact>
    Public Sub ImportVerifyAndSaveAddTheGoodAssets()
        Dim frm = OpenImport()
        ' Two lines are good and two are bad: T101's cost holds a letter and T102's category 09 is
        ' unknown, as the verify messages show.
        ImportFile(frm, Asset("T100", "0001", "OVERHEAD PROJECTOR", "03", "1500"),
                   Asset("T101", "0002", "SMART BOARD", "03", "12A5"),
                   Asset("T102", "0001", "GRAND PIANO", "09", "9000"),
                   Asset("T103", "0004", "BAND UNIFORMS", "03", "3200"))
        Assert.Equal({"T100", "T101", "T102", "T103"}, Column(frm, 1))
        Answer(DialogResult.Yes)     ' errors: allow a save of the good lines
        ' Verify reports errors through a modal question, which is why the answer was armed first.
        frm.tsbVerify.PerformClick()
        Assert.Equal({"Verified", "Cost must be numeric", "Category 09 not found", "Verified"}, Column(frm, 0))
        frm.tsbSave.PerformClick()
        ' Save acts only on verified lines, and the failed rows keep their messages.
        Assert.Equal({"Added", "Cost must be numeric", "Category 09 not found", "Added"}, Column(frm, 0))
        ' New asset numbers go to saved rows in row order, 1004 to T100 and 1005 to T103; rejected
        ' rows get none.
        Assert.Equal({"0000001004", "", "", "0000001005"}, Column(frm, 2))
        ' The stored record holds the tag padded to 8, the ten-digit asset number, the site,
        ' description and category, and the cost zero-filled to nine digits, then a fixed tail.
        Assert.Contains("01T100    00000010040001OVERHEAD PROJECTOR            03  000001500" & Space(23) & "00000", Store())
        Assert.Contains("01T103    00000010050004BAND UNIFORMS                 03  000003200" & Space(23) & "00000", Store())
        ' Five lines means the two new records plus the three the store starts with; the delete
        ' test below leaves two of those three.
        Assert.Equal(5, Store().Length)
        frm.Close()
    End Sub

    <Fact>
    Public Sub UpdateAndDeleteAssetsChangeTheStore()
        Dim frm = OpenImport()
        frm.tsmUpdateAssets.PerformClick()
        Assert.Equal("Status,ASSET", Headers(frm))
        ' Including DESC and then COST appends them after ASSET, giving the header order checked
        ' next, and the file lines must follow that order.
        Configure(frm, Sub(c)
                           For Each f In {"DESC", "COST"}
                               Pick(c.lstUnused, f)
                               c.btnInclude.PerformClick()
                           Next
                       End Sub)
        Assert.Equal("Status,ASSET,DESC,COST", Headers(frm))
        ' Each update line is the ten-digit asset number, a 30-character description and a
        ' 9-character right-aligned cost, matching the configured columns; the second line names
        ' an asset not in the store.
        ImportFile(frm, "0000001001" & "MICROSCOPE, BINOCULAR".PadRight(30) & "2750".PadLeft(9), "0000009999" & "NOTHING".PadRight(30) & "1".PadLeft(9))
        frm.tsbSave.PerformClick()
        Assert.Equal({"Updated", "Asset 9999 not found"}, Column(frm, 0))
        ' Only the description and cost of record 1001 change; the rest of the record stays as it
        ' was.
        Assert.Equal("01T000000100000010010001MICROSCOPE, BINOCULAR         03  00000275020190815MS-44821", Store()(0))
        ' Switching back to add mode shows the add layout, untouched by the update configuration.
        frm.tsmImportAssets.PerformClick()
        Assert.Equal("Status,TAG,ASSET,SITE,DESC,CATG,COST", Headers(frm))

        frm.tsmDeleteAssets.PerformClick()
        Assert.Equal("Status,ASSET", Headers(frm))
        ImportFile(frm, "0000001002")
        ' Save and Close saves the delete before the form is disposed.
        frm.tsmSaveClose.PerformClick()
        Assert.True(frm.IsDisposed)
        Assert.DoesNotContain(Store(), Function(s) s.Contains("0000001002"))
        Assert.Equal(2, Store().Length)
        ' Reopened after Delete Assets, the import is back in add mode with the add layout.
        frm = OpenImport()
        Assert.True(frm.tsmImportAssets.Checked)
        Assert.Equal("Status,TAG,ASSET,SITE,DESC,CATG,COST", Headers(frm))
    End Sub

    <Fact>
    Public Sub UpdateWithAVersion002OfFewerFieldsChangesOnlyTheChosenFields()
        Dim frm = OpenImport()
        Dim catalogue As String = Path.Combine(_folder, "importcatalogue.txt")
        ' Only the line starting "FAVM 002" is replaced; every other catalogue line is written
        ' back unchanged.
        IO.File.WriteAllLines(catalogue, IO.File.ReadAllLines(catalogue).Select(Function(l) If(l.StartsWith("FAVM 002"), "FAVM 002 01 002R003O005O", l)))
        frm.tsmUpdateAssets.PerformClick()
        Configure(frm, Sub(c)
                           For Each f In {"DESC", "COST"}
                               Pick(c.lstUnused, f)
                               c.btnInclude.PerformClick()
                           Next
                       End Sub)
        ImportFile(frm, "0000001001" & "MICROSCOPE, BINOCULAR".PadRight(30) & "2750".PadLeft(9))
        frm.tsbSave.PerformClick()
        Assert.Equal({"Updated"}, Column(frm, 0))
        ' The result matches the update done with the full definition: DESC and COST change and
        ' the other fields keep their stored values.
        Assert.Equal("01T000000100000010010001MICROSCOPE, BINOCULAR         03  00000275020190815MS-44821", Store()(0))
        frm.Close()
    End Sub

    <Fact>
    Public Sub ImportedValuesLandInTheirColumnsAfterMovesLeaveFieldsSharingAPlace()
        Dim frm = OpenImport()
        ' Sixteen required fields of three characters each.
        Dim ids = Enumerable.Range(101, 16).Select(Function(n) n.ToString()).ToList()
        ' Replaces the whole catalogue with a title line, a version 001 line listing ids 101 to
        ' 116 each followed by R, and one FAID line per id, with its name (F101 to F116) padded to
        ' six and its description padded to thirty.
        IO.File.WriteAllLines(Path.Combine(_folder, "importcatalogue.txt"),
                              {"FADI 001 Import new fixed assets", "FAVM 001 01 " & String.Join("", ids.Select(Function(id) id & "R"))}.Concat(
                              ids.Select(Function(id) "FAID " & id & " " & ("F" & id).PadRight(6) & " " & ("Field " & id).PadRight(30) & " 0003 A")))
        frm.tsmImportAssets.PerformClick()
        Configure(frm, Sub(c)
                           ' Eight successive moves to the top, each shifting the fields moved
                           ' before it, so several columns pass through the same display position.
                           For Each id In {"109", "113", "110", "103", "104", "108", "102", "106"}
                               Pick(c.lstImported, "F" & id)
                               c.btnTop.PerformClick()
                           Next
                       End Sub)
        ' A line in the order of the grid's columns, each field holding its own id.
        Dim cols = frm.grdMain.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Name <> "AAA").OrderBy(Function(c) c.DisplayIndex).ToList()
        ' The line is the column names joined in display order, so each field's text is its own
        ' column's name; a value read from the wrong offset would show up as another column's
        ' name.
        ImportFile(frm, String.Join("", cols.Select(Function(c) c.Name)))
        ' grdMain(columnIndex, 0) reads the first row, and each cell must equal its column's name.
        Assert.Equal(cols.Select(Function(c) c.Name), cols.Select(Function(c) CStr(frm.grdMain(c.Index, 0).Value)))
        frm.Close()
    End Sub

    <Fact>
    Public Sub ConfigureImportExcludesAndMovesFieldsAndKeepsTheLayout()
        Dim frm = OpenImport()
        Configure(frm, Sub(c)
                           For Each f In {"SERIAL", "QTY"}
                               Pick(c.lstUnused, f)
                               c.btnInclude.PerformClick()
                           Next
                           Pick(c.lstImported, "SERIAL")
                           c.btnExclude.PerformClick()
                           Pick(c.lstImported, "QTY")
                           c.btnUp.PerformClick()
                       End Sub)
        ' Included QTY lands after COST and Up moves it one place earlier, and the excluded SERIAL
        ' is gone, which gives this order.
        Const layout As String = "Status,TAG,ASSET,SITE,DESC,CATG,QTY,COST"
        Assert.Equal(layout, Headers(frm))
        frm.Close()
        ' A restart reads the catalogue again and merges the saved layout.
        EntryPoint.StartUp()
        ' A window built after a fresh StartUp must show the saved layout, not one carried over
        ' from the closed form.
        Using again As New frmFASImport()
            again.Show()
            Assert.Equal(layout, Headers(again))
        End Using
    End Sub

    <Fact>
    Public Sub ASettingLoadStartedWhileAnotherWaitsGetsItsOwnValue()
        StartProgram()
        ' A value is saved under FAI110 so the nested load has something to find; FAI210 has
        ' nothing saved.
        SaveUserPreset("FAI110", {"FIRST"})
        Dim inner() As String = Nothing
        Dim poster As New Control()
        ' CreateControl gives the control a handle on this thread, which BeginInvoke needs; the
        ' queued delegate then runs only when messages are pumped.
        poster.CreateControl()
        ' A user action that loads a setting, handled while the load below (of none saved) waits.
        poster.BeginInvoke(New Action(Sub() inner = GetUserPreset("FAI110")))
        ' This load pumps messages while it waits, so the queued load runs inside it; each must
        ' still return its own result.
        Assert.Null(GetUserPreset("FAI210")(0))
        Assert.Equal("FIRST", inner(0))
        poster.Dispose()
    End Sub

    <Fact>
    Public Sub HelpOutputPrintAndClosingWithUnsavedDataSaves()
        Dim frm = OpenImport()
        frm.tsmHelpFixedAsset.PerformClick()
        ' Help opens a window named InstaPrint whose single text box holds the import's
        ' description.
        Dim help As Form = Application.OpenForms.Cast(Of Form).Last(Function(f) f.Name = "InstaPrint")
        Assert.Contains("IMPORT NEW FIXED ASSETS - VERSION 001", help.Controls.OfType(Of TextBox).Single().Text)
        help.Close()
        Dim before = Directory.GetFiles(_folder, "*", SearchOption.AllDirectories)

        ImportFile(frm, Asset("T200", "0003", "COPIER", "03", "4100"))
        ' Writes temp\grdMain.txt with tab-separated values: the header texts, then one line per
        ' row, with empty Status and ASSET cells left blank between the tabs.
        frm.tsbGridOutput.PerformClick()
        Assert.Equal({"Status" & vbTab & "TAG" & vbTab & "ASSET" & vbTab & "SITE" & vbTab & "DESC" & vbTab & "CATG" & vbTab & "COST", vbTab & "T200" & vbTab & vbTab & "0003" & vbTab & "COPIER" & vbTab & "03" & vbTab & "4100"},
                     IO.File.ReadAllLines(Path.Combine(_folder, "temp", "grdMain.txt")))
        before = Directory.GetFiles(_folder, "*", SearchOption.AllDirectories)
        frm.Show()
        frm.tsbPrintForm.PerformClick()
        ' Any file added anywhere under the folder counts as the print output.
        Assert.NotEmpty(Directory.GetFiles(_folder, "*", SearchOption.AllDirectories).Except(before))

        Answer(DialogResult.OK)      ' no errors during validation
        frm.tsbVerify.PerformClick()
        Answer(DialogResult.Yes)     ' save before closing?
        ' Closing with unsaved rows asks whether to save, and Yes saves before the form is
        ' disposed.
        frm.tsbClose.PerformClick()
        Assert.True(frm.IsDisposed)
        ' T200 is the first new asset in this store, so it gets 1004, the same number as the first
        ' saved row in the add test.
        Assert.Contains(Store(), Function(s) s.StartsWith("01T200    0000001004"))
    End Sub

End Class
