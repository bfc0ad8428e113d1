Imports TELTANORSystem.GUI.Controls

''' <summary>
''' The FAI inventory screens from the tree: fields filled as a user does (list choices, pick
''' lists, dates, typing), Submit to the job log, the required-choice checks, presets and Ctrl+H.
''' </summary>
<Collection("program")>
Public Class FaiTests
    Implements IDisposable

    ''' <summary>
    ''' Both reflection lookups in this file, WndProc in Pick and OnKeyUp in the Ctrl+H test, go
    ''' through these flags, which reach protected instance members of Control.
    ''' </summary>
    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance

    ''' <summary>
    ''' Fills the screen's fields from a script of steps separated by ";": "name=text" types, "name#n"
    ''' picks the n-th entry of a list, "name@yyyy-mm-dd" sets a date, "button&gt;code,code" opens
    ''' the button's pick list, adds the codes' entries and returns them.
    ''' </summary>
    Private Shared Sub Fill(ByVal panel As Control, ByVal script As String)
        ' Empty steps are dropped, so an empty script, as in the FAI004 required-choice case,
        ' fills nothing and the screen is submitted as it opened.
        For Each stepText As String In script.Split({";"c}, StringSplitOptions.RemoveEmptyEntries)
            ' Only the first of the four marks splits the step, so a name must contain none of
            ' them while the value may; every step needs at least one mark for the Substring calls
            ' below.
            Dim at As Integer = stepText.IndexOfAny({"="c, "#"c, "@"c, ">"c})
            Dim ctl As Control = panel.Controls.Find(stepText.Substring(0, at), True).Single()
            Dim value As String = stepText.Substring(at + 1)
            Select Case stepText(at)
                Case "="c : ctl.Text = value
                Case "#"c : CType(ctl, ComboBox).SelectedIndex = CInt(value)
                Case "@"c : CType(ctl, TELTANORDateTimePicker).DateOnScreen = Date.Parse(value)
                ' Codes are added in the order written, yet FAI091 picks INV003,INV001 and expects
                ' INV001INV003 in the job, so the logged order does not follow the picking order.
                Case ">"c : Pick(CType(ctl, Button), value.Split(","c))
            End Select
        Next
    End Sub

    ''' <summary>Clicks the panel's button, then in the pick list it opens adds each code's entry and returns.</summary>
    Private Shared Sub Pick(ByVal button As Button, ByVal codes() As String)
        ' Snapshot of the open forms, so the pick list that the click opens can be found as the
        ' one new form; Single fails if none or several appear.
        Dim before As Form() = Application.OpenForms.Cast(Of Form).ToArray()
        button.PerformClick()
        Application.DoEvents()
        Dim f As Form = Application.OpenForms.Cast(Of Form).Single(Function(x) Not before.Contains(x))
        ' There is no window manager under Xvfb to activate the shown form, so send what it would.
        GetType(Control).GetMethod("WndProc", Hidden).Invoke(f, {Message.Create(f.Handle, &H6, New IntPtr(1), IntPtr.Zero)})
        ' This helper serves two kinds of pick-list window, so either list name and, below, either
        ' Add button name is accepted.
        Dim list As ListBox = f.Controls.OfType(Of ListBox).Single(Function(l) l.Name = "lstData" OrElse l.Name = "qlstBxFrom")
        For Each code As String In codes
            ' Clearing first leaves only this code's entry selected when Add is pressed, so an
            ' entry picked for an earlier code is not added a second time.
            list.ClearSelected()
            ' Entries are matched on the "code - " prefix, so FURN matches only an entry beginning
            ' "FURN - "; Single requires exactly one such entry.
            list.SelectedItem = list.Items.Cast(Of Object).Single(Function(o) o.ToString().StartsWith(code & " - "))
            f.Controls.OfType(Of Button).Single(Function(b) b.Name = "qbtnAdd" OrElse b.Name = "qbttnAdd").PerformClick()
        Next
        f.Controls.OfType(Of ToolStrip).SelectMany(Function(s) s.Items.Cast(Of ToolStripItem)).Single(Function(i) i.Name = "tlStrpBttnReturn").PerformClick()
        ' Lets the window close and the panel take the returned codes before the next step runs.
        Application.DoEvents()
    End Sub

    Private Shared Function Panel(ByVal form As frmReport) As Control
        Return form.Controls.OfType(Of UserControl).Single()
    End Function

    Private Shared Function Status(ByVal form As frmReport) As String
        Return form.Controls.OfType(Of StatusStrip).Single().Items("tslStatusMessage").Text
    End Function

    Private Shared Function Fields(ByVal parent As Control) As IEnumerable(Of Control)
        ' Text boxes, combo boxes and date pickers are returned without looking inside them; every
        ' other control is searched recursively, so fields in nested containers are found.
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) If(TypeOf c Is TextBox OrElse TypeOf c Is ComboBox OrElse TypeOf c Is DateTimePicker, {c}, Fields(c)))
    End Function

    ''' <summary>The data of the job's message after its 4-digit length, which must match it.</summary>
    Private Shared Function JobData(ByVal id As String, ByVal logLine As String) As String
        ' Columns 39 to 68 of the log line hold the screen id followed by .!PJFAS.!PACT, padded
        ' with blanks that Trim removes.
        Assert.Equal(id & ".!PJFAS.!PACT", Trim(logLine.Substring(39, 30)))
        Dim msg As String = JobMessage(logLine)
        Assert.Equal("01" & "0001" & "26", msg.Substring(38, 8))
        ' The four digits at 72 give the data length: for FAI004 the data is one character, so the
        ' message is 77 long and the field reads 0001.
        Assert.Equal(msg.Length - 76, CInt(msg.Substring(72, 4)))
        Return msg.Substring(76)
    End Function

    ''' <summary>
    ''' Each screen: fill, Submit: the job carries each field at its offset ("offset:text;..."). Then
    ''' Save Preset, Clear (every field empty), Retrieve Preset, Submit: the same job again.
    ''' </summary>
    <Theory>
    <InlineData("FAI004", "qcboMode#1", 1, "0:2")>
    <InlineData("FAI091", "qtxtReportName=BARCODE SYNC;qbtnInvSel>INV003,INV001;qcboUpMode#1", 91, "0:BARCODE SYNC ;30:INV001INV003 ;90:2")>
    <InlineData("FAI110", "qtxtReportName=INVENTORY SELECT;qcboCat1#2;qbtnTypeSel1>FURN,COMP;qcboCat3#4;qbtnTypeSel3>AUDI;qbtnSiteSel>0002;qbtnBldgSel>BLDG0002;qbtnRoomSel>RM000201,RM000101;" &
        "qtxtLocal=LOC1;qtxtState=ST1;qtxtFederal=FED1;qdatInvDate@2025-10-15;qtxtCostRangeFrom=100;qtxtCostRangeTo=5000;qcboBCStatus#0;qcboUpdMode#1;qcboInvSet#1", 506,
        "0:INVENTORY SELECT ;30:03COMPFURN ;114:05AUDI ;240:0002 ;280:BLDG0002 ;360:RM000101RM000201 ;440:LOC1    ST1     FED1    101525100           5000          12INV002")>
    <InlineData("FAI210", "qtxtReportName=BARCODE STATUS;qtxtFile1=SCAN0001;qtxtFile10=SCAN0010;qtxtGroup=GRP1;qcboUpMode#1", 125, "0:BARCODE STATUS ;30:SCAN0001 ;102:SCAN0010GRP1 ;124:2")>
    <InlineData("FAI310", "qtxtReportName=UPDATE ASSETS;qcboInvSet#2;qcboUpMode#1", 37, "0:UPDATE ASSETS ;30:INV0032")>
    <InlineData("FAI410", "qtxtReportName=LOST ASSETS;qcboInvSet#0;qcboDispCode#2;qcboUpMode#0", 73, "0:LOST ASSETS ;30:INV001STOLENSTOLEN ;72:1")>
    <InlineData("FAI510", "qtxtReportName=DELETE RESOLVED;qcboInvSet#1;qcboUpMode#1", 37, "0:DELETE RESOLVED ;30:INV0022")>
    <InlineData("FAI610", "qtxtReportName=ROLLBACK;qcboUpMode#0", 43, "0:ROLLBACK ;30:0701250630261")>
    <InlineData("FAI710", "qtxtReportName=STATUS;qcboSortSeq#2;qbtnSetSel>INV002;qcboAdded#1;qcboResolved#2;qcboTransferred#1;qcboLost#1", 95, "0:STATUS ;30:3INV002 ;91:JJNN")>
    <InlineData("FAI730", "qtxtReportName=UNRESOLVED;qcboCat2#1;qbtnTypeSel2>VEHI;qbtnSiteSel>0004;qbtnDispSel>SOLDAU;qbtnInvSel>INV001;qdatInvDate@2025-09-02;qdatChangeDate@2025-11-20;qdatDispDate@2026-01-31", 418,
        "0:UNRESOLVED ;72:02VEHI ;240:0004 ;280:SOLDAU ;340:INV001 ;400:090225112025013126")>
    <InlineData("FAI750", "qtxtReportName=HISTORY;qcboCat5#0;qbtnTypeSel5>COMP;qbtnSiteSel>0001,0003;qbtnDispSel>SCRAPD;qbtnInvSel>INV003;qdatInvDate@2025-07-01;qdatChangeDate@2025-12-01;qdatDispDate@2026-06-30", 418,
        "0:HISTORY ;198:01COMP ;240:00010003 ;280:SCRAPD ;340:INV003 ;400:070125120125063026")>
    Public Sub SubmitLogsEachFieldAtItsOffsetAndPresetsBringTheFieldsBack(ByVal id As String, ByVal script As String, ByVal length As Integer, ByVal expected As String)
        Dim form As frmReport = OpenReport(id)
        Fill(Panel(form), script)
        ' A valid screen yields exactly one status message, the launch of the first job.
        Assert.Equal({"Launch Job: Job launched: J000000001"}, SubmitReport(form))
        Dim data As String = JobData(id, Assert.Single(JobLog()))
        Assert.Equal(length, data.Length)
        ' A field written "text " is followed by blanks to the next offset given.
        Dim parts() As String = expected.Split(";"c)
        For i As Integer = 0 To parts.Length - 1
            Dim offset As Integer = CInt(parts(i).Split(":"c)(0))
            Dim text As String = parts(i).Substring(parts(i).IndexOf(":"c) + 1)
            ' Worked example from FAI091: "BARCODE SYNC " at 0 is padded to 30 characters, up to
            ' the next offset, and "INV001INV003 " at 30 to 60, up to 90; the last part, "2", has
            ' no trailing blank and is compared as written. Only listed characters are compared,
            ' so gaps between parts go unchecked.
            If text.EndsWith(" ") Then text = text.TrimEnd().PadRight(If(i + 1 < parts.Length, CInt(parts(i + 1).Split(":"c)(0)), length) - offset)
            Assert.Equal(text, data.Substring(offset, text.Length))
        Next

        form.tlStrpBttnSave.PerformClick()
        form.tlStrpBttnClear.PerformClick()
        Assert.All(Fields(Panel(form)), Sub(c) Assert.Equal("", c.Text))
        form.tlStrpBttnRetrieve.PerformClick()
        SubmitReport(form)
        ' The second log line is the job submitted from the retrieved preset; its data must equal
        ' the first job's character for character.
        Assert.Equal(data, JobData(id, JobLog()(1)))
    End Sub

    ''' <summary>A missing required choice stops the submit with its message, and no job is launched.</summary>
    <Theory>
    <InlineData("FAI004", "", "You must select an Update Mode.")>
    <InlineData("FAI091", "qbtnInvSel>INV001", "You must select an Update Mode.")>
    <InlineData("FAI110", "qcboInvSet#0", "You must select an Update Mode.")>
    <InlineData("FAI210", "qcboInvSet#0", "You must select an Update Mode.")>
    <InlineData("FAI310", "qcboUpMode#0", "You must select an Inventory Set.")>
    <InlineData("FAI310", "qcboInvSet#0", "You must select an Update Mode.")>
    <InlineData("FAI410", "qcboInvSet#0;qcboUpMode#0", "You must select a Disposition Code.")>
    <InlineData("FAI410", "qcboDispCode#0;qcboUpMode#0", "You must select an Inventory Set.")>
    <InlineData("FAI410", "qcboInvSet#0;qcboDispCode#0", "You must select an Update Mode.")>
    <InlineData("FAI510", "qcboUpMode#1", "You must select an Inventory Set.")>
    <InlineData("FAI510", "qcboInvSet#1", "You must select an Update Mode.")>
    <InlineData("FAI610", "qtxtReportName=ROLLBACK", "You must select an Update Mode.")>
    Public Sub MissingRequiredChoiceStopsTheSubmit(ByVal id As String, ByVal script As String, ByVal message As String)
        Dim form As frmReport = OpenReport(id)
        Fill(Panel(form), script)
        ' Nothing comes back from the submit; the refusal shows only in the status strip message
        ' read next.
        Assert.Empty(SubmitReport(form))
        Assert.Equal(message, Status(form))
        Assert.Empty(JobLog())
    End Sub

    <Fact>
    Public Sub CtrlHTintsTheFieldsTaggedRequiredAndAgainRestoresThem()
        Dim form As frmReport = OpenReport("FAI410")
        ' Colours are recorded by field name before the first key press so the second press can be
        ' checked against them.
        Dim colors = Fields(Panel(form)).ToDictionary(Function(c) c.Name, Function(c) c.BackColor)
        ' OnKeyUp is protected, so the Ctrl+H key-up is raised on the form through reflection
        ' rather than by a real key press.
        Dim keyUp = Sub() GetType(Control).GetMethod("OnKeyUp", Hidden).Invoke(form, {New KeyEventArgs(Keys.Control Or Keys.H)})
        keyUp()
        ' Only these two FAI410 fields turn light pink, though Submit also demands an Inventory
        ' Set there, so the tint follows the fields' tags, not the submit checks.
        Assert.Equal({"qcboDispCode", "qcboUpMode"}, Fields(Panel(form)).Where(Function(c) c.BackColor = Drawing.Color.LightPink).Select(Function(c) c.Name).OrderBy(Function(n) n))
        keyUp()
        Assert.All(Fields(Panel(form)), Sub(c) Assert.Equal(colors(c.Name), c.BackColor))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing every form after each test keeps the Single lookups on Application.OpenForms in
        ' the next test from finding leftover windows.
        CloseAllForms()
    End Sub

End Class
