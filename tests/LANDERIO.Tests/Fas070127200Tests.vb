''' <summary>FAS070 (with its sorts, GL masks and ad-hoc ranges), FAS127 and FAS200, from the tree to the job log.</summary>
<Collection("program")>
Public Class Fas070127200Tests
    Implements IDisposable

    ''' <summary>The data of the last job (after the 72-character header and its 4-digit length).</summary>
    Private Shared Function LastBody() As String
        ' Offset 76 skips the 72-character header and its 4-digit length; unlike the FAI tests,
        ' the length itself is not checked here.
        Return JobMessage(JobLog().Last()).Substring(76)
    End Function

    ''' <summary>The message in the report form's status strip.</summary>
    Private Shared Function Status(ByVal form As frmReport) As String
        ' The strip is found by the name ssStatusManager that the status-strip manager gives it,
        ' and the message by its label name.
        Return CType(form.Controls("ssStatusManager"), StatusStrip).Items("tslStatusMessage").Text
    End Function

    Private Shared Sub Pick(ByVal list As ListBox, ByVal item As String, ByVal add As Button)
        ' FindString below matches the first entry that starts with the text, so callers pass a
        ' code or a "code - " prefix; clearing first keeps only this entry selected when Add is
        ' pressed.
        list.ClearSelected()
        list.SelectedIndex = list.FindString(item)
        add.PerformClick()
    End Sub

    Private Shared Sub ShowTab(ByVal uc As ucFAS070, ByVal index As Integer)
        uc.tabSelections.SelectedIndex = index
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub Fas070SubmitLogsEveryChoiceAndThePresetBringsThemBack()
        Dim form As frmReport = OpenReport("FAS070")
        Dim uc As ucFAS070 = form.FAS070
        uc.qtxtReportName.Text = "ASSETS BY SITE"
        uc.cboSiteFrom.SelectedIndex = uc.cboSiteFrom.FindStringExact("LINCOLN ELEMENTARY")
        uc.cboSiteTo.SelectedIndex = uc.cboSiteTo.FindStringExact("WASHINGTON MIDDLE")
        uc.cboCategoryFrom.SelectedIndex = uc.cboCategoryFrom.FindStringExact("BUILDINGS")
        uc.cboCategoryTo.SelectedIndex = uc.cboCategoryTo.FindStringExact("VEHICLES")
        uc.qdatFrom.DateOnScreen = #7/1/2025#
        uc.qdatTo.DateOnScreen = #6/30/2026#
        uc.qmtbAcq.Text = "5000"
        uc.qcboDetailFormat.SelectedIndex = 1
        ' Two sorts chosen in the sort selection (object first, then fund); break on fund.
        ShowTab(uc, 1)
        uc.UcSorts1.qbttnSorts.PerformClick()
        uc.UcSorts1.qbttnSorts.PerformClick() ' a second click while it is open adds no second handler
        Dim sorts As frmSortSelect = Application.OpenForms.OfType(Of frmSortSelect).Single()
        Pick(sorts.lstFields, "OB", sorts.btnAdd)
        Pick(sorts.lstFields, "FD", sorts.btnAdd)
        sorts.btnOK.PerformClick()
        uc.UcSorts1.qcbBreak.SelectedIndex = uc.UcSorts1.qcbBreak.FindStringExact("FD - FUND")
        ' A typed GL mask, one from the lookup, and an ad-hoc object range padded on leaving.
        ShowTab(uc, 2)
        Dim acc As ucAccountSelection = uc.UcAccountSelection1
        acc.qacct01.Text = "01-????-?-????-????-4300"
        acc.btnLookup02.PerformClick()
        Dim lookup As Form = Application.OpenForms.Cast(Of Form).Single(Function(f) f.Text = "GL Account Lookup")
        lookup.Controls.OfType(Of ListBox).Single().SelectedItem = "0100000111010005800"
        lookup.Controls.OfType(Of Button).Single().PerformClick()
        ' The lookup hands its choice back later, so the test waits until it shows up in the mask
        ' box's ClipText.
        Assert.True(Pump.WaitFor(Function() acc.qacct02.ClipText = "0100000111010005800"))
        acc.cboFieldName1.SelectedIndex = acc.cboFieldName1.FindStringExact("OB - OBJECT")
        ' Each box is focused before it is typed in and then left, so its leave handler pads the
        ' value: 43 goes out as 0043 followed by four blanks.
        acc.txtRangeFrom01.Focus()
        acc.txtRangeFrom01.Text = "43"
        acc.txtRangeTo01.Focus()
        acc.txtRangeTo01.Text = "5800"
        acc.cboFieldName1.Focus()

        Assert.Equal({"Launch Job: Job launched: J000000001"}, SubmitReport(form))
        Dim body As String = LastBody()
        ' Worked layout of the first 70 characters: title 30, site range 4 plus 4, category range
        ' 2 plus 2, each date as MMddyyyy plus two blanks for 10, the acquisition cost 5000 as
        ' seven digits 0005000, and detail format index 1 as 2.
        Assert.Equal("ASSETS BY SITE".PadRight(30) & "0002" & "0004" & "02" & "04" & "07012025  " & "06302026  " & "0005000" & "2", body.Substring(0, 70))
        ' Sorts by field position (fund 1, object 6) holding their rank; then the break.
        Assert.Equal("02" & "00000000" & "01" & New String("0"c, 20) & "FD", body.Substring(70, 34))
        ' The mask's dashes are dropped: 01, thirteen question marks and 4300 make 19 characters,
        ' padded to 40.
        Assert.Equal(("01" & New String("?"c, 13) & "4300").PadRight(40), body.Substring(104, 40))
        Assert.Equal("0100000111010005800".PadRight(40), body.Substring(144, 40))
        ' At 504 the ad-hoc range: 06, the object field's position as in the sort block, then each
        ' bound in 8 characters.
        Assert.Equal("06" & "0043    " & "5800    ", body.Substring(504, 18))

        ' Save, Clear, submit, Retrieve, submit: the middle job shows that Clear empties dates and
        ' ranges, the last that the preset restores the whole body.
        form.tlStrpBttnSave.PerformClick()
        form.tlStrpBttnClear.PerformClick()
        SubmitReport(form)
        Assert.Equal(Space(20), LastBody().Substring(42, 20)) ' cleared dates go out blank
        Assert.Equal(Space(12), LastBody().Substring(30, 12)) ' and so do the site and category ranges
        form.tlStrpBttnRetrieve.PerformClick()
        SubmitReport(form)
        Assert.Equal(body, LastBody())
    End Sub

    <Fact>
    Public Sub Fas070RefusesAnAdHocRangeThatEndsBeforeItStarts()
        Dim form As frmReport = OpenReport("FAS070")
        Dim acc As ucAccountSelection = form.FAS070.UcAccountSelection1
        acc.cboFieldName1.SelectedIndex = acc.cboFieldName1.FindStringExact("OB - OBJECT")
        acc.txtRangeFrom01.Text = "5800"
        acc.txtRangeTo01.Text = "4300"
        Assert.Empty(SubmitReport(form))
        Assert.Equal("Range To value must be greater than Range From value.", Status(form))
        Assert.Empty(JobLog())
    End Sub

    ''' <summary>Range boxes only passed through stay empty; Clear Screen leaves each field list empty.</summary>
    <Fact>
    Public Sub Fas070RangeBoxesPassedThroughStayEmptyAndClearEmptiesTheFieldLists()
        Dim form As frmReport = OpenReport("FAS070")
        ShowTab(form.FAS070, 2)
        Dim acc As ucAccountSelection = form.FAS070.UcAccountSelection1
        acc.cboFieldName3.SelectedIndex = acc.cboFieldName3.FindStringExact("OB - OBJECT")
        ' Each box gains and then loses focus with events pumped in between, so any padding done
        ' on leaving has run before the check.
        For Each box As Control In {acc.txtRangeFrom03, acc.txtRangeTo03, acc.txtRangeFrom04, acc.cboFieldName3}
            box.Focus()
            Application.DoEvents()
        Next
        Assert.Equal({"", "", ""}, {acc.txtRangeFrom03.Text, acc.txtRangeTo03.Text, acc.txtRangeFrom04.Text})
        acc.txtRangeFrom03.Text = "01"
        acc.txtRangeTo03.Text = "02"
        form.tlStrpBttnClear.PerformClick()
        Application.DoEvents()
        ' Clear empties the field name choice and its range, and the submit that follows is still
        ' accepted.
        Assert.Equal({"", ""}, {acc.cboFieldName3.Text, acc.txtRangeFrom03.Text})
        Assert.Equal({"Launch Job: Job launched: J000000001"}, SubmitReport(form))
    End Sub

    <Fact>
    Public Sub Fas127SubmitLogsPeriodSkipSortsAndPickedRanges()
        Dim form As frmReport = OpenReport("FAS127")
        Dim uc As ucFAS127 = form.FAS127
        form.tlStrpBttnClear.PerformClick()
        uc.qtxtReportName.Text = "GASB34"
        uc.qdtpPeriodEnd.DateOnScreen = #6/30/2026#
        uc.qtxtSkipLessThan.Text = "2500"
        uc.qcmbPrimarySort1.SelectedValue = "LO"
        uc.qcmbPrimarySort2.SelectedValue = "CA"
        uc.qcmbOrder.SelectedValue = "2"
        For Each picker In {New With {.Button = uc.btnCategorySelections, .Items = {"01", "02", "04", "05"}},
                            New With {.Button = uc.btnLocationSelections, .Items = {"0002", "0004"}}}
            picker.Button.PerformClick()
            Dim sel As frmMasterFileSelect = Application.OpenForms.OfType(Of frmMasterFileSelect).Single()
            For Each item As String In picker.Items
                ' The " - " suffix keeps a code such as 01 from matching a longer code that merely
                ' begins with it.
                Pick(sel.qlstBxFrom, item & " - ", sel.qbttnAdd)
            Next
            sel.tlStrpBttnReturn.PerformClick()
        Next
        Assert.Equal({"Launch Job: Job launched: J000000001"}, SubmitReport(form))
        Dim body As String = LastBody()
        Assert.Equal(650, body.Length)
        ' 58 characters: title 30, period end as MMddyy, the skip amount 2500 in nine digits, the
        ' sort codes LO and CA padded to 12, then the order 2.
        Assert.Equal("GASB34".PadRight(30) & "063026" & "000002500" & "LOCA        " & "2", body.Substring(0, 58))
        ' Four two-digit category codes fill 8 of the 40 characters from 58; the locations take 56
        ' from 154.
        Assert.Equal("01020405".PadRight(40), body.Substring(58, 40))
        Assert.Equal("00020004".PadRight(56), body.Substring(154, 56))
    End Sub

    <Fact>
    Public Sub Fas127WithoutAPeriodEndStopsWithItsMessage()
        Dim form As frmReport = OpenReport("FAS127")
        form.tlStrpBttnClear.PerformClick()
        Assert.Empty(SubmitReport(form))
        Assert.Equal("Period End Date is required.", Status(form))
        Assert.Empty(JobLog())
    End Sub

    <Fact>
    Public Sub Fas200SubmitLogsFiveCategoriesOfTenTypesAndPercentages()
        Dim form As frmReport = OpenReport("FAS200")
        Dim uc As ucFAS200 = form.FAS200
        uc.cmbCategory1.SelectedValue = "03"
        uc.qtxtType101.Text = "12" : uc.qtxtPct101.Text = "150"
        uc.qtxtType102.Text = "7" : uc.qtxtPct102.Text = "25"
        uc.cmbCategory3.SelectedValue = "05"
        uc.qtxtType310.Text = "9" : uc.qtxtPct310.Text = "5"
        Assert.Equal({"Launch Job: Job launched: J000000001"}, SubmitReport(form))
        ' Each type row is a 4-digit type and a 5-digit percentage, so an unused row is nine
        ' zeros.
        Dim blankRows As Func(Of Integer, String) = Function(n) String.Concat(Enumerable.Repeat("0000" & "00000", n))
        ' Five categories, each a 2-character code (blank when none is chosen) and ten rows:
        ' category 1 carries rows 01 and 02, category 3 only row 10, and 12 and 150 go out as 0012
        ' and 00150.
        Assert.Equal("03" & "0012" & "00150" & "0007" & "00025" & blankRows(8) &
                     "  " & blankRows(10) &
                     "05" & blankRows(9) & "0009" & "00005" &
                     "  " & blankRows(10) & "  " & blankRows(10), LastBody())
        ' A pasted percentage gets past the key filter; the request is still built.
        uc.qtxtPct102.Text = "25%"
        Assert.Equal({"Launch Job: Job launched: J000000002"}, SubmitReport(form))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing all forms after each test keeps the OpenForms lookups of the next test from
        ' finding leftover windows.
        CloseAllForms()
    End Sub

End Class
