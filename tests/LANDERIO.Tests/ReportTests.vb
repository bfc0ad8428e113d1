Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls

<Collection("program")>
Public Class ReportTests
    Implements IDisposable

    ' Ranges picked from the lists by what they show: sites 0002..0004, categories 02..04.
    Private Const Locs As String = "cmbBegLocation=LINCOLN ELEMENTARY;cmbEndLocation=WASHINGTON MIDDLE;"
    Private Const Cats As String = "cmbBegCategory=BUILDINGS;cmbEndCategory=VEHICLES;"
    ''' <summary>
    ''' The same category range as Cats, for screens whose category lists are named cboCategoryFrom
    ''' and cboCategoryTo (FAS100 to FAS125 and the two checks on FAS100).
    ''' </summary>
    Private Const Cbos As String = "cboCategoryFrom=BUILDINGS;cboCategoryTo=VEHICLES;"
    ''' <summary>
    ''' A from/to date pair; the expected data shows it in each screen's own format, six digits per
    ''' date for most screens and two spaces plus eight digits per date for FAS090.
    ''' </summary>
    Private Const Dates As String = "qdtpDateFrom=2026-01-05;qdtpDateTo=2026-06-30;"

    ''' <summary>Fills the screen's fields as a user does: "name=value;..." (lists by the text they show).</summary>
    Private Shared Sub Fill(ByVal f As frmReport, ByVal fields As String)
        ' Expects the form to hold exactly one UserControl, the report's panel; Single throws on
        ' none or several, so a changed layout fails here instead of filling the wrong control.
        Dim panel As UserControl = f.Controls.OfType(Of UserControl).Single()
        ' Empty entries are dropped, so a trailing ";" adds nothing and an empty fields string
        ' fills nothing.
        For Each pair As String In fields.Split({";"c}, StringSplitOptions.RemoveEmptyEntries)
            ' Everything after the first "=" is the value, so "Location, Building, Room, Tag"
            ' keeps its commas, and "txtAge=" gives an empty value that clears the box.
            Dim value As String = pair.Substring(pair.IndexOf("="c) + 1)
            ' The search includes nested controls so fields inside group boxes are found; Single
            ' fails on a misspelled or duplicated name.
            Dim c As Control = panel.Controls.Find(pair.Substring(0, pair.IndexOf("="c)), True).Single()
            If TypeOf c Is ComboBox Then
                Dim list As ComboBox = DirectCast(c, ComboBox)
                ' Lists are picked by the text they show; FindStringExact gives -1 when nothing
                ' matches, and the assert then fails with the value as its message.
                list.SelectedIndex = list.FindStringExact(value)
                Assert.True(list.SelectedIndex >= 0, value)
            ElseIf TypeOf c Is TELTANORDateTimePicker Then
                DirectCast(c, TELTANORDateTimePicker).DateOnScreen = CDate(value)
            ElseIf TypeOf c Is CheckBox Then
                DirectCast(c, CheckBox).Checked = CBool(value)
            Else
                ' Any other control, such as a text box, takes the value as its text.
                c.Text = value
            End If
        Next
    End Sub

    ''' <summary>
    ''' The status strip's message label holds both a failed check's message and the "Last Job" line
    ''' after a launch.
    ''' </summary>
    Private Shared Function Status(ByVal f As frmReport) As String
        Return CType(f.Controls("ssStatusManager"), StatusStrip).Items("tslStatusMessage").Text
    End Function

    Private Shared Function Data(ByVal job As String) As String
        ' JobMessage starts at the program id; 30 for the id, 8 spaces, 2 for the district, 4 for
        ' the site, 2 for the year, 26 for the credentials and 4 for the length add up to 76, so
        ' the rest is the report's own data.
        Return JobMessage(job).Substring(76)
    End Function

    ''' <summary>A key as the user presses it: a key-down message through the form's pre-processing (menu shortcuts).</summary>
    Private Shared Sub PressKey(ByVal form As Form, ByVal key As Keys)
        ' &H100 is the Windows key-down message with the key in wParam; PreProcessMessage lets the
        ' form's shortcut handling act on it without the key being typed into a focused control.
        form.PreProcessMessage(Message.Create(form.Handle, &H100, New IntPtr(CInt(key)), IntPtr.Zero))
        ' Lets the forms and messages the shortcut started run before the test checks their
        ' result.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' From the tree through Submit to the job log: the header, the title (every screen but
    ''' FAS500 starts with it) and the fields at the offsets the screen's Send gives them. Then
    ''' Save Preset, Clear Screen and Retrieve Preset give the same job again.
    ''' </summary>
    <Theory>
    <InlineData("FAS020", "", 30, "")>
    <InlineData("FAS030", "", 30, "")>
    <InlineData("FAS040", Cats, 30, "0204")>
    <InlineData("FAS080", Locs & Cats & "qdtpCutoffDate=2026-01-05;qchkCutoff=True", 30, "00020004" & "0204" & "010526" & "1")>
    <InlineData("FAS090", Cats & Dates, 30, "0204" & "  01052026  06302026")>
    <InlineData("FAS100", "cmbDetailSort=Location, Building, Room, Tag;qtxtBegTag=T000000100;qtxtEndTag=T000000900;" & Cbos & Locs & Dates, 30, "4T000000100T000000900" & "0204" & "00020004" & "010526063026")>
    <InlineData("FAS105", "cmbDetailSort=Location, Tag;qtxtBegTag=T000000100;qtxtEndTag=T000000900;" & Cbos & Locs & Dates, 30, "2T000000100T000000900" & "0204" & "00020004" & "010526063026")>
    <InlineData("FAS108", "cmbDetailSort=Location, Serial Number;qtxtBegSerial=SERIAL-NUMBER-000001;qtxtEndSerial=SERIAL-NUMBER-000009;cmbIncludeNoSerial=Yes;cmbPrintTabBarCode=Tag if not spaces, else Barcode;" & Cbos & Locs & Dates, 30, "2SERIAL-NUMBER-000001SERIAL-NUMBER-000009" & "0204" & "00020004" & "010526063026" & "Y3")>
    <InlineData("FAS110", "qtxtBegProject=PRJ1;qtxtEndProject=PRJ9;" & Locs & Dates, 30, "    PRJ1    PRJ9" & "00020004" & "010526063026")>
    <InlineData("FAS120", Locs & Cbos & "qdtpPeriodEnd=2026-06-30", 30, "00020004" & "0204" & "063026")>
    <InlineData("FAS125", Locs & Cbos & "qdtpPeriodEnd=2026-06-30;qtxtSkipLessThan=250", 30, "00020004" & "0204" & "063026" & "00000250")>
    <InlineData("FAS130", Locs & "qtxtBegBuilding=B100;qtxtEndBuilding=B200", 30, "00020004" & "B100    B200    ")>
    <InlineData("FAS131", Locs & "qtxtBegBuilding=B100;qtxtEndBuilding=B200", 30, "00020004" & "B100    B200    ")>
    <InlineData("FAS140", "qtxtBegYear=25;qtxtEndYear=27;" & Locs & Cats, 30, "20252027" & "00020004" & "0204")>
    <InlineData("FAS150", "qtxtReplacementYear=27;qcmbSort=No;" & Locs & Cats, 30, "2027N" & "00020004" & "0204")>
    <InlineData("FAS160", "qtxtBegYear=25;qtxtEndYear=27;" & Locs & Cats, 30, "20252027" & "00020004" & "0204")>
    <InlineData("FAS260", "", 30, "")>
    <InlineData("FAS270", "", 30, "")>
    <InlineData("FAS280", "", 30, "")>
    <InlineData("FAS290", "", 30, "")>
    <InlineData("FAS300", "", 30, "")>
    <InlineData("FAS500", "txtAge=5;cboUpdate=Report and Update;txtEmail=ASSETS@SAMPLE.K12.US;txtRC2=214", 0, "05" & "0005000" & "Y" & "ASSETS@SAMPLE.K12.US")>
    Public Sub SubmitLogsTheFieldsAndAPresetBringsThemBack(ByVal id As String, ByVal fields As String, ByVal offset As Integer, ByVal sends As String)
        ' A fresh copy of the data folder makes the first job of every case J000000001.
        Dim folder As String = FreshDataFolder()
        ' The security line is written before the program starts, and the request makes it read
        ' again before the tree is built.
        If id = "FAS300" Then ' the sample data closes it: open it to this user, read afresh
            File.WriteAllText(Path.Combine(folder, "security.txt"), "GLOBAL     W")
            QSSXDSProxy.SecurityRequestForModule("QFIXEDASSET", "FAIMAINT")
        End If
        Dim f As frmReport = OpenReport(id, folder)
        Assert.Contains("(" & id & ")", f.Text)
        ' The title is padded with dots to 30 characters, so all of its width shows in the data
        ' and the other fields start at offset 30.
        Dim title As String = ("TITLE OF " & id).PadRight(30, "."c)
        ' FAS500 has no title field, which is why its offset is 0.
        If id <> "FAS500" Then fields = "qtxtReportName=" & title & ";" & fields
        Fill(f, fields)
        ' The launch confirmation must be the only message box, so a warning box fails the case
        ' here.
        Assert.Equal({"Launch Job: Job launched: J000000001"}, SubmitReport(f))
        Dim job As String = Assert.Single(JobLog())
        Assert.Equal("J000000001", job.Substring(0, 10))
        ' The message: program id 30, 8 spaces, district, site, year, credentials 26, data length 4, data.
        Dim msg As String = JobMessage(job)
        Assert.Equal(id & ".!PJFAS.!PACT", Trim(msg.Substring(0, 30)))
        ' District 01, site 0001 and year 26 occupy offsets 38 to 45 of the message.
        Assert.Equal("01" & "0001" & "26", msg.Substring(38, 8))
        Dim sent As String = Data(job)
        ' The four-digit length at offset 72 must equal the data that follows it.
        Assert.Equal(CInt(msg.Substring(72, 4)), sent.Length)
        If id <> "FAS500" Then Assert.Equal(title, sent.Substring(0, 30))
        ' For example, FAS040 at offset 30 gives "0204", the BUILDINGS to VEHICLES range as
        ' categories 02 and 04.
        Assert.Equal(sends, sent.Substring(offset, sends.Length))
        Assert.Equal("Last Job J000000001", Status(f))

        ' Joins the texts of every text box in the panel's group boxes with "|", so screens can be
        ' compared before and after Clear.
        Dim typed = Function() String.Join("|", f.Controls.OfType(Of UserControl).Single().Controls.OfType(Of GroupBox).SelectMany(Function(g) g.Controls.OfType(Of TextBox)).Select(Function(b) b.Text))
        Dim before As String = typed()
        f.tlStrpBttnSave.PerformClick()
        f.tlStrpBttnClear.PerformClick()
        ' Clear has to change the boxes, or the retrieve below would prove nothing.
        Assert.NotEqual(before, typed())
        f.tlStrpBttnRetrieve.PerformClick()
        SubmitReport(f)
        ' The second job, sent after Retrieve Preset, must carry data identical to the first.
        Assert.Equal(sent, Data(JobLog()(1)))
    End Sub

    <Fact>
    Public Sub APresetIsKeptOverARestartThroughTheMenuKeys()
        Dim f As frmReport = OpenReport("FAS080")
        ' The cutoff box is checked, but no cutoff date is entered.
        Fill(f, "qtxtReportName=NEW ASSETS;" & Locs & Cats & "qchkCutoff=True") ' no cutoff date
        SubmitReport(f)
        ' Ctrl+A saves the preset and Shift+F1 clears the screen, as the blanks checked next show.
        PressKey(f, Keys.Control Or Keys.A)
        PressKey(f, Keys.Shift Or Keys.F1)
        Assert.Equal("", f.FAS080.qtxtReportName.Text)
        Assert.Equal("", f.FAS080.cmbEndCategory.SelectedValue)
        ' F12 closes the report form, which disposes it.
        PressKey(f, Keys.F12)
        Assert.True(f.IsDisposed)

        ' Starting again on the same data folder keeps the saved preset, yet the screen opens
        ' blank until Ctrl+T retrieves it.
        f = OpenReport("FAS080", AppServer.DataFolder)
        Assert.Equal("", f.FAS080.qtxtReportName.Text)
        PressKey(f, Keys.Control Or Keys.T)
        Assert.Equal("VEHICLES", f.FAS080.cmbEndCategory.Text)
        SubmitReport(f)
        Assert.Equal(Data(JobLog()(0)), Data(JobLog()(1)))
    End Sub

    ''' <summary>Whether the picker shows a date on screen: dark pixels left of its drop-down button.</summary>
    Private Shared Function ShowsADate(ByVal picker As Control) As Boolean
        Application.DoEvents()
        ' The area is inset 4 pixels on each side and made 28 pixels narrower, leaving out the
        ' drop-down button; a 120 by 24 picker gives a 92 by 16 area in screen coordinates.
        Dim area As Rectangle = picker.RectangleToScreen(New Rectangle(4, 4, picker.Width - 28, picker.Height - 8))
        Using shot As New Bitmap(area.Width, area.Height)
            Using g As Graphics = Graphics.FromImage(shot)
                ' Copies real screen pixels, so the picker must be shown and not covered by
                ' another window.
                g.CopyFromScreen(area.Location, Point.Empty, area.Size)
            End Using
            ' Any pixel with a brightness below 0.4 counts as drawn text; index i is column i Mod
            ' width and row i \ width.
            Return Enumerable.Range(0, area.Width * area.Height).Any(Function(i) shot.GetPixel(i Mod area.Width, i \ area.Width).GetBrightness() < 0.4)
        End Using
    End Function

    ''' <summary>
    ''' Save Preset on ranges left as the screen opens: Clear and Retrieve show the date they hold,
    ''' the blanks come back, and the job covers the whole range.
    ''' </summary>
    <Fact>
    Public Sub APresetOfBlankRangesComesBackAndSendsTheWholeRange()
        Dim f As frmReport = OpenReport("FAS080")
        Fill(f, "qtxtReportName=ALL SITES;qdtpCutoffDate=2026-01-05")
        PressKey(f, Keys.Control Or Keys.A)
        PressKey(f, Keys.Shift Or Keys.F1)
        Assert.False(ShowsADate(f.FAS080.qdtpCutoffDate))
        ' The ranges are filled after the save, so Retrieve must set them back to blank.
        Fill(f, Locs & Cats)
        PressKey(f, Keys.Control Or Keys.T)
        Assert.True(ShowsADate(f.FAS080.qdtpCutoffDate))
        Assert.Equal("", f.FAS080.cmbBegLocation.Text)
        SubmitReport(f)
        ' The first 48 characters are the 30-character title, locations 0000 to 9999, categories
        ' 00 to 99 and the cutoff date.
        Assert.Equal("ALL SITES".PadRight(30) & "00009999" & "0099" & "010526", Data(Assert.Single(JobLog())).Substring(0, 48))
    End Sub

    ''' <summary>The checks before a job is sent (CheckGenericRange's rules, the required fields).</summary>
    <Theory>
    <InlineData("FAS110", "qtxtEndProject=P2", "From is required when To is entered")>
    <InlineData("FAS110", "qtxtBegProject=P1", "To is required when From is entered")>
    <InlineData("FAS110", "qtxtBegProject=P2;qtxtEndProject=P10", "From may not be greater than To")>
    <InlineData("FAS110", "qdtpDateTo=2026-01-05", "From date is required when To date is entered")>
    <InlineData("FAS110", "qdtpDateFrom=2026-01-05", "To date is required when From date is entered")>
    <InlineData("FAS110", "qdtpDateFrom=2026-06-30;qdtpDateTo=2026-01-05", "From date may not be greater than To date")>
    <InlineData("FAS040", "cmbEndCategory=BUILDINGS", "From is required when To is entered")>
    <InlineData("FAS040", "cmbBegCategory=BUILDINGS", "To is required when From is entered")>
    <InlineData("FAS040", "cmbBegCategory=VEHICLES;cmbEndCategory=BUILDINGS", "From value may not be greater than To value")>
    <InlineData("FAS100", "cboCategoryFrom=VEHICLES;cboCategoryTo=BUILDINGS", "From value may not be greater than To value")>
    <InlineData("FAS100", "cmbBegLocation=WASHINGTON MIDDLE;cmbEndLocation=LINCOLN ELEMENTARY", "From value may not be greater than To value")>
    <InlineData("FAS140", "qtxtBegYear=27;qtxtEndYear=25", "Beginning Year may not be greater than Ending Year.")>
    <InlineData("FAS120", "", "Period End Date is required.")>
    <InlineData("FAS500", "txtAge=", "The Fixed Asset Age is required.")>
    <InlineData("FAS500", "txtDisp=", "The Disposition is required.")>
    Public Sub ACheckThatFailsStopsTheJobWithItsMessage(ByVal id As String, ByVal fields As String, ByVal message As String)
        Dim f As frmReport = OpenReport(id)
        Fill(f, fields)
        ' A failed check shows no message box and launches nothing, and its message goes to the
        ' status strip.
        Assert.Empty(SubmitReport(f))
        Assert.Equal(message, Status(f))
        Assert.Empty(JobLog())
    End Sub

    ''' <summary>A category or location list left empty is that open end (00, 99, 0000, 9999); empty date pairs pass.</summary>
    <Fact>
    Public Sub ARangeListLeftEmptyOnOneSideIsOpenOnThatSide()
        Dim f As frmReport = OpenReport("FAS100")
        Fill(f, "cboCategoryTo=BUILDINGS;cmbBegLocation=WASHINGTON MIDDLE")
        SubmitReport(f)
        ' FAS100's data from offset 51 (30 for the title, 1 for the sort, 20 for the tags):
        ' categories from the open end 00 to BUILDINGS as 02, locations from WASHINGTON MIDDLE as
        ' 0004 to the open end 9999, then 12 spaces for the empty dates.
        Assert.Equal("0002" & "00049999" & Space(12), Data(Assert.Single(JobLog())).Substring(51))
    End Sub

    <Fact>
    Public Sub JobScriptAndRecentJobsShowTheJobsLaunched()
        Dim f As frmReport = OpenReport("FAS020")
        Fill(f, "qtxtReportName=FIRST")
        SubmitReport(f)
        Fill(f, "qtxtReportName=SECOND")
        SubmitReport(f)
        ' Ctrl+J opens the job script, which holds only the last job launched.
        PressKey(f, Keys.Control Or Keys.J)
        Dim script As frmJobScript = EntryPoint.JobScriptForm
        Assert.True(script.Visible)
        Assert.Contains("J000000002", script.RichText)
        Assert.Contains("!RUN FAS020.PJFAS.PACT;INFO=""SECOND", script.RichText)
        Assert.DoesNotContain("FIRST", script.RichText)

        ' Every report screen opened after a job was launched offers the list.
        PressKey(f, Keys.F12)
        ' Reopening on the same folder keeps the job log, from which the recent-jobs list is
        ' built.
        f = OpenReport("FAS030", AppServer.DataFolder)
        Assert.True(f.tsmRecentJobs.Enabled)
        Assert.Equal("Recently Submitted Jobs", f.tsmRecentJobs.Text)
        PressKey(f, Keys.Alt Or Keys.V)
        Dim grid As DataGridView = Application.OpenForms.OfType(Of frmRecentJobs).Single().grdJobs
        Assert.True(grid.Visible)
        ' The newest job is listed first.
        Assert.Equal({"J000000002", "FAS020"}, {grid.Rows(0).Cells(0).Value, grid.Rows(0).Cells(1).Value})
        Assert.Equal("J000000001", grid.Rows(1).Cells(0).Value)
    End Sub

    <Fact>
    Public Sub PrintScreenWritesThePageThroughThePrinter()
        Dim f As frmReport = OpenReport("FAS130")
        Dim pages = Function() Directory.GetFiles(AppServer.DataFolder, "print-frmReport-*.png")
        ' The toolbar button and F11 each write one page image into the data folder.
        f.tlStrpBttnPrtScreen.PerformClick()
        Assert.Single(pages())
        PressKey(f, Keys.F11)
        Assert.Equal(2, pages().Length)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing every open form, message boxes included, keeps one test's windows from reaching
        ' the next.
        CloseAllForms()
        QSSXDSProxy.SecurityRequestForModule("QFIXEDASSET", "FAIMAINT")
    End Sub

End Class
