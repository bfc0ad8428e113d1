' Collects warrant search criteria (district, fiscal year, status, warrant number range and date
' range) and holds a results grid. The shared constructor fills the status code list once, and
' each instance's constructor fills every dropdown, clears the dates and grid, and applies the
' user's security rights. Selection changes in the district and fiscal-year combos are copied into
' CurrDist and CurrFY. ValidateSearchParms checks those values together with the warrant and date
' ranges, and reports any problem on the main form's status line. Grid helpers map rows to warrant
' numbers and back, and double-click, Ctrl+Enter and AddFrom all go through ShowSelectedWarrant.
Imports TELTANORSystem
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls

Partial Public Class ucSearch

    ''' <summary>
    ''' Shared by every instance and filled once by the shared constructor; keys are the one-letter
    ''' status codes used as combo tags.
    ''' </summary>
    Private Shared _statusDictionary As New Dictionary(Of String, String)
    Dim _AppendToGrid As Boolean

    ''' <summary>
    ''' Runs once before the type is first used, so the dictionary is never filled twice; a second
    ''' call to InitStatusDictionary would throw on the duplicate keys.
    ''' </summary>
    Shared Sub New()
        InitStatusDictionary()
    End Sub
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Dock = DockStyle.Fill
        ' The combos' Handles clauses are already wired by InitializeComponent, so selections made
        ' while populating raise DistFYSelectionChanged and set CurrFY and CurrDist before Load
        ' runs.
        PerformStartupChores()

    End Sub
    Private Shared Sub InitStatusDictionary()
        With StatusDictionary
            .Add("A", "All")
            .Add("O", "Outstanding")
            .Add("C", "Cancelled")
            .Add("S", "Stopped")
            .Add("V", "Voided")
            .Add("X", "Outlawed")
            .Add("R", "Redeemed")
            .Add("D", "Deleted")
        End With
    End Sub
    Private Sub ucSearch_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            'try assigning district
            If Not cmbDistrict.Enabled OrElse Not cmbDistrict.Editable Then
                If IsNumeric(CurrDist) Then
                    SelectItemByString(cmbDistrict, CurrDist, True, True, -1)
                Else
                    SelectItemByString(cmbDistrict, TELTANORNetBase.TELTANORClass.UserDiNo, True, True, -1)
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ucSearch_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' Keeps the results panel's bottom edge 11 pixels above the control's bottom as the
        ' control is resized.
        pnlSearchResults.Height = (Me.Height) - pnlSearchResults.Top - 11
    End Sub

    Public Shared Property StatusDictionary As Dictionary(Of String, String)
        Get
            Return _statusDictionary
        End Get
        Private Set(value As Dictionary(Of String, String))
            _statusDictionary = value
        End Set
    End Property
    ''' <summary>
    ''' Starts as the logon district and is then overwritten by DistFYSelectionChanged.
    ''' </summary>
    Dim _currDist As String = TELTANORNetBase.TELTANORClass.UserDiNo
    Public Property CurrDist As String
        Get
            Return _currDist
        End Get
        Set(value As String)
            _currDist = value
            Try 'set default status
                ' Choosing district "00" defaults the status filter to "V". Selection errors are
                ' ignored so that assigning the district always succeeds.
                If value = "00" Then
                    SelectItemByTag(cmbStatus, "V")
                End If
            Catch ex As Exception

            End Try
        End Set
    End Property
    Dim _currFY As String = TELTANORNetBase.TELTANORClass.UserYear
    Public Property CurrFY As String
        Get
            Return _currFY
        End Get
        Set(value As String)
            _currFY = value
        End Set
    End Property
    Private Sub ShowSelectedWarrant(Optional addmode As Boolean = False)

    End Sub
    Private Function ValidateSearchParms() As Boolean


        ' The warrant boxes are normalised first, so the IsNumeric and CInt checks below see the
        ' formatted text.
        FormatNumericFields()

        'ensure district selected is valid if not empty or 00
        If Trim(CurrDist) <> "" AndAlso CurrDist <> "00" AndAlso Trim(CurrFY) <> "" AndAlso GetGLDSYSDistrictObject(TELTANORNetBase.CoreRoutines.GetFixedLengthString(CurrDist, 2, "0"c, False), Strings.Right(CurrFY, 2)) Is Nothing Then
            DisplayStatusInMainForm("The selected Dist/FY information is not available")
            Return False
        End If

        'lower and upper warrant range
        If IsNumeric(txtWarrantFrom.Text) OrElse IsNumeric(txtWarrantTo.Text) Then
            If Not IsNumeric(txtWarrantFrom.Text) Then
                DisplayStatusInMainForm("Please enter the 'Warrant from' value")
                txtWarrantFrom.Focus()
                Return False
            End If
            If IsNumeric(txtWarrantTo.Text) AndAlso CInt(Trim(txtWarrantTo.Text)) < CInt(Trim(txtWarrantFrom.Text)) Then
                DisplayStatusInMainForm("'Warrant from' value should be less/equal to 'Warrant to'")
                txtWarrantTo.Focus()
                Return False
            End If
        End If

        'date range
        If qdtEndDate.DateOnScreen < qdtStartDate.DateOnScreen Then
            DisplayStatusInMainForm("'Date from' value should be less/equal to 'Date to'")
            qdtStartDate.Focus()
            Return False
        End If


        Return True
    End Function
    Private Sub DisplayStatusInMainForm(ByVal msg As String)
        EntryPoint._mainForm.DisplayStatus(msg)
    End Sub
    Private Sub FormatNumericFields()
        ' Reuses the Validating handler with non-cancelled arguments; that handler never sets
        ' Cancel.
        HandleNumericFieldsValidating(txtWarrantFrom, New System.ComponentModel.CancelEventArgs(False))
        HandleNumericFieldsValidating(txtWarrantTo, New System.ComponentModel.CancelEventArgs(False))
    End Sub

    Private Sub PerformStartupChores()
        'dist and year dropdown
        LoadDistrictDropdown(cmbDistrict, False, True, "  ")
        PopulateFiscalYears()
        PopulateStatusCodes()
        ResetDates()

        ClearResultsGrid()

        EnableDisableDistFYChange()

        'right align amount column
        With grdSearchResults
            ' Only the header cell is right-aligned here.
            CType(.Columns("colAmount"), DataGridViewColumn).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight

        End With

    End Sub

    Private Sub EnableDisableDistFYChange()
        ' This flag also decides whether Load forces the district selection.
        cmbDistrict.Editable = UserSecurityManager.USERSEC_WARAPH.CanChangeDistrict
    End Sub
    Private Sub ResetDates()
        With qdtStartDate
            .Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.None
            .ClearDate()
        End With

        With qdtEndDate
            .Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.None
            .ClearDate()
        End With
    End Sub

    ''' <summary>
    ''' Index 0 is a blank entry, so incr starts at 1 and always equals the index the next added
    ''' district will take. curDistNo therefore ends as the logon district's position, e.g. the
    ''' third district added gets index 3.
    ''' </summary>
    Private Sub PopulateDistricts()
        'dist dropdown
        Dim distNo As String = Nothing
        Dim _errLogMessage As New System.Text.StringBuilder

        Dim curDistNo As Integer = -1
        Dim incr As Integer = 1

        With cmbDistrict
            'populate dist dropdown with duplicates removed
            .Items.Clear()
            .AddItem("", "")
            For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In _GLDSYSDistrictDictionary
                If UserSecurityManager.IsDistrictAllowed(CType(kvp.Value, Databases.GLDSYS.DISTRICT).No) Then
                    distNo = CType(kvp.Value, Databases.GLDSYS.DISTRICT).No

                    If Not .Items.Contains(distNo) Then
                        .AddItem(distNo, distNo)
                        ' The comparison is numeric so that "5" and "05" match; a non-numeric
                        ' number would throw here.
                        If CInt(distNo) = CInt(TELTANORClass.UserDiNo) Then
                            curDistNo = incr
                        End If
                        incr += 1
                    End If
                End If
            Next

            If .Items.Count = 0 Then
                With _errLogMessage
                    .AppendLine("Your system is not configured correctly to perform this operation.")
                    .AppendLine()
                    .AppendLine("Specific cause: District info couldn't be retrieved")
                End With
                ' End stops the whole application immediately after the message box.
                MsgBox(_errLogMessage.ToString, vbCritical, "Warrants")
                End
            End If
            If curDistNo < 0 Then
                With _errLogMessage
                    .AppendLine("Your system is not configured correctly to perform this operation.")
                    .AppendLine()
                    .AppendLine("Specific cause: Logon district not found in district records.")
                End With
                ' This is also fatal: reached when no allowed district matched the logon district.
                MsgBox(_errLogMessage.ToString, vbCritical, "Warrants")
                End
            Else
                Try
                    .SelectedIndex = curDistNo
                Catch ex As Exception

                End Try

            End If
        End With

    End Sub
    ''' <summary>
    ''' A blank entry comes first, so pos counts from 1. If the logon year is not among the valid
    ''' years, pos stays 0 and the blank is selected. Setting SelectedIndex updates CurrFY through
    ''' DistFYSelectionChanged.
    ''' </summary>
    Private Sub PopulateFiscalYears()
        'fy dropdown
        Dim validFYs As String() = UserSecurityManager.USERSEC_CHGFY.GetValidYears
        Dim pos As Integer = 0
        With cmbFY
            .Items.Clear()
            .AddItem("", "")
            Dim incr As Integer = 1
            For Each fy As String In validFYs
                .AddItem(fy, fy)
                If fy = UserSecurityManager.USERSEC_CHGFY.LogonYear.ToString Then
                    pos = incr
                End If
                incr += 1
            Next

            .SelectedIndex = pos
            .Enabled = UserSecurityManager.USERSEC_CHGFY.AllowChange

        End With

    End Sub
    Private Sub PopulateStatusCodes()
        'populate status codes dropdown
        With cmbStatus
            For Each kvp As KeyValuePair(Of String, String) In StatusDictionary
                Dim comboText As String = String.Format("{0} - {1}", kvp.Key, kvp.Value)
                ' Display text looks like "O - Outstanding", while the tag stays "O" for
                ' SelectItemByTag and lookups.
                .AddItem(comboText, kvp.Key)
            Next
            .SelectedIndex = 0
        End With

    End Sub

    ''' <summary>
    ''' Rows outside 0 to Count-1, including negative ones, give "" rather than an exception.
    ''' </summary>
    Public Function GetWarrNo(ByVal irow As Integer) As String
        ''desc: returns the warr no in the specified row
        If irow < 0 Or irow > grdSearchResults.Rows.Count - 1 Then
            Return ""
        End If

        Return Format(grdSearchResults.Rows(irow).Cells("colWarrantNumber").Value, "")
    End Function
    ''' <summary>
    ''' A linear scan that returns the first row whose warrant number text equals WarrNo exactly, or
    ''' -1 if none does.
    ''' </summary>
    Public Function GetWarrRow(ByVal WarrNo As String) As Integer
        '''ret: ret row in grid if successful
        With grdSearchResults
            For jrow As Integer = 0 To .Rows.Count - 1
                If Format(.Rows(jrow).Cells("colWarrantNumber").Value, "") = WarrNo Then
                    Return jrow
                End If

            Next jrow
        End With
        Return -1
    End Function
    ''' <summary>
    ''' Blank or whitespace input returns Nothing. The lookup uses the untrimmed code with the
    ''' default case-sensitive comparer, so " O" and "o" also return Nothing.
    ''' </summary>
    Public Shared Function GetStatusDescFromCode(ByVal code As String) As String
        'given the code, returns desc if found
        If String.IsNullOrEmpty(Trim(code)) Then Return Nothing

        Dim statusDesc As String = Nothing

        If StatusDictionary.ContainsKey(code) Then
            statusDesc = StatusDictionary.Item(code)

        End If
        Return statusDesc
    End Function

    Friend Function ResultsCount() As Integer
        Return grdSearchResults.Rows.Count
    End Function

    ''' <summary>
    ''' Falls back to the logon district and the full form of the logon year when the current
    ''' selection is blank.
    ''' </summary>
    Friend Sub AddNew()

        Dim distNo As String = CurrDist
        Dim fisYear As String = CurrFY
        If distNo = "" Then distNo = TELTANORClass.UserDiNo
        If fisYear = "" Then fisYear = getFullYear(TELTANORClass.UserYear)


    End Sub

    Friend Sub AddFrom()
        ShowSelectedWarrant(addmode:=True)
    End Sub

    ''' <summary>
    ''' Splits by position: "123456789" becomes "123-45-6789". Short input gives empty pieces,
    ''' because Mid returns "" past the end, e.g. "1234" becomes "123-4-".
    ''' </summary>
    Friend Function FormatSSN(ByVal ssn As String) As String
        If ssn Is Nothing Then Return Nothing

        Dim formattedSSN As New Text.StringBuilder
        formattedSSN.Append(Mid(ssn, 1, 3))
        formattedSSN.Append("-")
        formattedSSN.Append(Mid(ssn, 4, 2))
        formattedSSN.Append("-")
        formattedSSN.Append(Mid(ssn, 6, 4))

        Return formattedSSN.ToString
    End Function
    Friend Sub ClearSearchPanel()
        ' Restores the logon district and year rather than blanks, and index 0 of the status
        ' combo.
        SelectItemByTag(cmbDistrict, TELTANORNetBase.TELTANORClass.UserDiNo)
        SelectItemByTag(cmbFY, getFullYear(TELTANORNetBase.TELTANORClass.UserYear))
        qdtStartDate.ClearDate()
        qdtEndDate.ClearDate()
        txtWarrantFrom.Clear()
        txtWarrantTo.Clear()
        cmbStatus.SelectedIndex = 0


    End Sub
    Friend Sub ClearResultsGrid()
        grdSearchResults.ClearGrid()
    End Sub

    Friend Sub ClearAll()
        ClearSearchPanel()
        ClearResultsGrid()
    End Sub
    Private Sub grdSearchResults_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdSearchResults.CellDoubleClick

        ' A header double-click has RowIndex -1 and is ignored.
        If e.RowIndex <> -1 Then
            ShowSelectedWarrant()
        End If

    End Sub


    Private Sub grdSearchResults_KeyUp(sender As Object, e As KeyEventArgs) Handles grdSearchResults.KeyUp
        Try
            ' Acts only when a current row exists; any exception is shown on the main form's
            ' status line instead of propagating.
            If e.Control And e.KeyCode = Keys.Enter Then
                'ctrl-enter
                If grdSearchResults.GetCurrentRow >= 0 Then
                    e.Handled = True
                    ShowSelectedWarrant()
                End If
            End If

        Catch ex As Exception
            EntryPoint._mainForm.DisplayStatus(ex.Message)
        End Try

    End Sub
    Private Sub HandleNumericFieldsValidating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtWarrantFrom.Validating, txtWarrantTo.Validating
        ' Blank text is cleared; other text is replaced by its formatted form. Cancel is never
        ' set, so focus is never held in the box.
        If sender Is Nothing Then Return

        With CType(sender, TELTANORTextBox)
            If String.IsNullOrEmpty(Trim(.Text)) Then
                .Clear()
                Exit Sub
            End If
            Dim ft As String = GetFormattedNumericValue(.Text, 0, 8)
            .Text = ft
            Exit Sub
        End With
    End Sub

    Private Sub DistFYSelectionChanged(sender As Object, e As EventArgs) Handles cmbFY.SelectedIndexChanged, cmbDistrict.SelectedIndexChanged
        If sender Is Nothing Then Return

        With CType(sender, TELTANORComboBox)
            ' Both combos share this handler and are told apart by name, so a rename that drops
            ' "FY" or "District" would stop CurrFY or CurrDist from updating. Setting CurrDist
            ' here also applies the "00" status default.
            If .Name.Contains("FY") Then
                'year selection changed
                CurrFY = GetSelectedListItemTag(cmbFY)

            ElseIf .Name.Contains("District") Then
                'district selection changed
                CurrDist = GetSelectedListItemTagString(cmbDistrict)
            End If

        End With

    End Sub
End Class
