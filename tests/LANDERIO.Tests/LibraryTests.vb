Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases.RETSYS

''' <summary>
''' These tests share the "program" collection, so they run one at a time against the program state
''' that StartProgram sets up.
''' </summary>
<Collection("program")>
Public Class LibraryTests

    <Fact>
    Public Sub RetMasterGetsTheRecordsOfAKeyAndUpdatesOne()
        StartProgram()
        Dim rm As New RetMaster With {.SearchParms = New RetMaster.RetMasterSearchParms With {.District = "1", .SSN = "123456789"}}
        rm.GetRecords(EntryPoint._MySocketProxy)
        ' GetRecords fills Requested_RetMaster with the raw record strings for the district and
        ' SSN key.
        Assert.Equal(2, rm.Requested_RetMaster.Count)
        ' With two records, index 2 is the last one, so the list is indexed from 1; FromString
        ' parses one raw string into fields.
        Dim member As D_RET_MASTER = D_RET_MASTER.FromString(rm.Requested_RetMaster(2), "UX")
        Assert.Equal("R", member.RmStatus)

        member.RmName = "JONES-LEE, MARY"
        ' Update writes the changed record back under the district and SSN given here, and the
        ' re-read must show it.
        rm.Update(EntryPoint._MySocketProxy, "001", "123456789", member)
        rm.GetRecords(EntryPoint._MySocketProxy)
        ' Only the updated record's name changes; the other record keeps its own.
        Assert.Equal({"JONES, MARY", "JONES-LEE, MARY"}, rm.Requested_RetMaster.Cast(Of String).Select(Function(r) D_RET_MASTER.FromString(r, "UX").RmName))

        ' A non-numeric SSN is not sent: the search ends with no records.
        rm.SearchParms = New RetMaster.RetMasterSearchParms With {.District = "1", .SSN = "12345678X"}
        rm.GetRecords(EntryPoint._MySocketProxy)
        Assert.Equal(0, rm.Requested_RetMaster.Count)
    End Sub

    <Fact>
    Public Sub MTransCtlGetsTheControlRecordOfAMonthAndChangesItsStatus()
        StartProgram()
        ' Control records are read through a second socket proxy built from _HRSCB, not through
        ' _MySocketProxy.
        Dim hrSocket As New TELTANORSocketProxy(EntryPoint._HRSCB)
        Dim mtc As New MTransCtl With {.SearchParms = New MTransCtl.MTransCtlSearchParms With {.RetirementSystem = MTransCtl.eRetirementSystem.PERS, .Year = "26", .Month = "4"}}
        mtc.GetRecords(hrSocket)
        Dim ctl As M_TRANS_CTL = mtc.Requested_MTransCtl
        ' The record holds the year as four digits and the month zero-padded, unlike the short
        ' values in the search.
        Assert.Equal({"02", "2026", "04", "1"}, {ctl.MtcRetSystem, ctl.MtcRepYear, ctl.MtcRepMonth, ctl.MtcStatus})

        ctl.MtcStatus = "2"
        mtc.Update(hrSocket, ctl)
        mtc.GetRecords(hrSocket)
        Assert.Equal("2", mtc.Requested_MTransCtl.MtcStatus)
        mtc.SearchParms = New MTransCtl.MTransCtlSearchParms With {.RetirementSystem = MTransCtl.eRetirementSystem.STRS, .Year = "26", .Month = "4"}
        mtc.GetRecords(hrSocket)
        ' A key with no record still leaves a record object, whose status is empty rather than
        ' Nothing.
        Assert.Equal("", mtc.Requested_MTransCtl.MtcStatus)
    End Sub

    <Fact>
    Public Sub QuickPeeksOfAKeyLeaveOutThoseSecuredWithX()
        StartProgram()
        Dim peeks() As QuickPeekManager.QUICK_PEEK = QuickPeekManager.GetQuickPeeks(EntryPoint._MySocketProxy, "RETIRE")
        Assert.Equal(4, peeks.Length)
        ' The source forms are the menu options; the module's security has secured the import.
        Dim nodes() As LinkNode = LinkNode.RetrieveAll(EntryPoint._MySocketProxy)
        ' Marks option 0052 with X, but only in the node list held here.
        nodes.First(Function(n) n.OptionID = "0052").SecurityFlag = "X"
        For i As Integer = 0 To peeks.Length - 1
            Dim formId As String = peeks(i).SecuritySpec.SourceFormID
            ' Points each peek's security at the menu nodes matching its source form id, so the X
            ' flag set above is what ShouldQPBeDisplayed sees.
            peeks(i).SecuritySpec.theActualSourceForms = nodes.Where(Function(n) n.OptionID = formId).ToArray()
        Next
        Dim shown = peeks.Where(Function(p) QuickPeekManager.ShouldQPBeDisplayed(p)).Select(Function(p) Trim(p.ToString))
        ' Two of the four peeks pass the filter, in their original order.
        Assert.Equal({"Ret Hist", "Trans Ctl"}, shown)
    End Sub

    <Fact>
    Public Sub QuickPeekDetailsShowInTheGrid()
        StartProgram()
        Dim peek As QuickPeekManager.QUICK_PEEK = QuickPeekManager.GetQuickPeeks(EntryPoint._MySocketProxy, "RETIRE")(0)
        ' Requests details for the first peek, with a district, an SSN and an empty last field.
        Dim detail As QuickPeekManager.QUICKPEEK_DETAIL = QuickPeekManager.GetQuickPeekDetails(EntryPoint._MySocketProxy, New QuickPeekManager.QUICKPEEK_REQUESTBUFFER(peek.ID, "1", "123456789", ""))
        Dim seen As New List(Of String)
        ' DisplayQuickPickDetails returns only once its grid window closes, so this timer, started
        ' first, reads the window during that wait and closes it.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick,
            Sub()
                Dim f As frmQuickPeeksGridView = Application.OpenForms.OfType(Of frmQuickPeeksGridView).FirstOrDefault()
                If f Is Nothing Then Return
                ' Stopping at once means the window is read only once.
                closer.Stop()
                seen.Add(f.Text)
                seen.Add(String.Join("|", f.grdDetail.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).Select(Function(c) c.HeaderText)))
                For Each row As DataGridViewRow In f.grdDetail.Rows
                    ' Rows include every cell, hidden columns as well, so each row has a fifth
                    ' value beyond the four visible headers.
                    seen.Add(String.Join("|", row.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value)))
                Next
                f.Close()
            End Sub
        closer.Start()
        ' The window title is built from these two strings as "caption for name".
        QuickPeekManager.DisplayQuickPickDetails(Nothing, peek, detail, "Retirement History", "JONES, MARY")
        Assert.Equal({"Retirement History for JONES, MARY", "Fiscal Year|Month|Earnings|Contribution",
                      "2026|01|4500.00|450.00|B0000001", "2026|02|4500.00|450.00|B0000002", "2026|03|4725.50|472.55|B0000003"}, seen)
    End Sub

    <Fact>
    Public Sub ValidateAccountAcceptsAnAccountOnFileAndReportsOthers()
        StartProgram()
        ' ValidateAccount keeps its results in shared members, and each call overwrites the
        ' previous ones.
        ValidateAccount.strValidateAccount("1", "26", "01-0000-0-1110-1000-4300")
        Assert.True(ValidateAccount.ValidAccount)
        Assert.Equal("01-0000-0-1110-1000-4300", ValidateAccount.FormattedAccount)
        ' The unformatted account is the formatted one with its dashes removed, 19 characters
        ' long.
        Assert.Equal("0100000111010004300", ValidateAccount.NoFormattingAcct)
        For Each bad In {({"0100000111010009999", "Account not on file."}), ({"0100000111010004400", "Account not open."}),
                         ({"01-0000", "Account Class does not contain 19 characters."})}
            ' Here the district is passed as "01" rather than "1".
            ValidateAccount.strValidateAccount("01", "26", bad(0))
            Assert.False(ValidateAccount.ValidAccount)
            Assert.Equal(bad(1), ValidateAccount.ErrorMessage)
        Next
    End Sub

    <Fact>
    Public Sub UserSecurityAnswersFromTheUsersStrings()
        StartProgram()
        ' The allowed districts come from the user's security strings: 01, 03 and 57 are allowed,
        ' 02 and 0 are not.
        Assert.Equal({True, False, True, True, False},
                     {"01", "02", "03", "57", "0"}.Select(Function(d) UserSecurityManager.IsDistrictAllowed(d)))
        Assert.True(UserSecurityManager.USERSEC_CHGFY.AllowChange)
        Assert.Equal({"2024", "2025", "2026"}, UserSecurityManager.USERSEC_CHGFY.GetValidYears())
        Assert.True(UserSecurityManager.USERSEC_WARAPH.CanChangeDistrict)
    End Sub

    <Fact>
    Public Sub AUserWithoutFiscalYearRightsMayPickOnlyTheLogonYear()
        ' The strings are read once a process, so this user signs in in an application domain of its own.
        Dim usersec As String = Path.Combine(FreshDataFolder(), "usersec.txt")
        ' FreshDataFolder gives a new folder, and only the fiscal-year entry of its usersec.txt is
        ' changed.
        File.WriteAllText(usersec, File.ReadAllText(usersec).Replace("CHGFY   YY2426", "CHGFY   NY2426"))
        ' A new domain starts with none of this domain's static state, so StartUp there reads the
        ' edited file.
        Dim domain As AppDomain = AppDomain.CreateDomain("NoFiscalYearRights", Nothing, AppDomain.CurrentDomain.SetupInformation)
        Try
            ' DoCallBack runs the shared sub in the new domain; because it is shared, no test
            ' instance has to cross the domain boundary.
            domain.DoCallBack(AddressOf SignInAndListTheValidYears)
            ' The result comes back through the domain's data slot as a string, and it holds only
            ' the logon year.
            Assert.Equal("2026", domain.GetData("years"))
        Finally
            ' Unloading in Finally removes the domain even when the assertion fails.
            AppDomain.Unload(domain)
        End Try
    End Sub

    Private Shared Sub SignInAndListTheValidYears()
        EntryPoint.StartUp()
        AppDomain.CurrentDomain.SetData("years", String.Join(",", UserSecurityManager.USERSEC_CHGFY.GetValidYears()))
    End Sub

End Class
