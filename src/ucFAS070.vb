' Builds the fixed-width request for the FAS070 report from this control's inputs. Load fills the
' site and category combos through LoadRangeDropDowns, sets every input to its first entry or
' clears it, and prepares the sorts and account child controls. ClearField later puts the same
' inputs back. Send asks the frmReport.FAS070 instance for its GetData body and puts a header in
' front of it, which holds a four-character body length. GetData writes each input as a
' fixed-width field, in screen order.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases

Public Class ucFAS070
    ''' <summary>
    ''' Resets the inputs to the state Load leaves them in, except that it does not reload the
    ''' combos.
    ''' </summary>
    Sub ClearField()
        qtxtReportName.Clear()

        cboSiteFrom.SelectedIndex = 0
        cboSiteTo.SelectedIndex = 0

        cboCategoryFrom.SelectedIndex = 0
        cboCategoryTo.SelectedIndex = 0

        qdatFrom.ClearDate()
        qdatTo.ClearDate()

        qmtbAcq.Clear()

        qcboDetailFormat.SelectedIndex = 0

        UcSorts1.ClearFields()
        ' Setting SelectedIndex to 0 on an empty break list would fail, so the break list is only
        ' reset when it has entries.
        If UcSorts1.qcbBreak.ListCount > 0 Then
            UcSorts1.qcbBreak.SelectedIndex = 0
        End If

        UcAccountSelection1.ClearFields()
    End Sub

    Public Shared Sub Send(ByRef msgSend As String)
        'FAS070 - REPORT FORMAT
        Dim district As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        ' PadLeft only adds zeros to short values and never cuts long ones, so a longer district,
        ' year or site pushes every later header field to the right.
        Dim yearCode As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim site As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        ' The job part is 6 + 2 + 4 + 2 + 3 + 11 = 28 characters, and 8 spaces follow it in the
        ' message.
        Dim jobFile As String = "FAS070" & ".!P" & "JFAS" & ".!P" & "ACT" & "           " 'Required for program security
        Dim credentials As String = "USER" & "NAME" & "PASS" & "WORD" & "ACCO" & "UNT1" & "PP" 'Required for Program Security
        Dim strBody As String = frmReport.FAS070.GetData()
        ' Holds the body's character count as a four-character field, so the header describes
        ' exactly the string appended after it.
        Dim dataLength As String = CoreRoutines.GetFixedLengthString(strBody.Length, 4, "0"c, False) '4

        ' The fields go in this order: job part, spaces, district, site, year, the fixed text, the
        ' length, then the body.
        msgSend = jobFile & Space(8) & district & site & yearCode & credentials & dataLength & strBody
    End Sub

    ''' <summary>
    ''' Before the sorts block the body takes 30 + 4 + 4 + 2 + 2 + 10 + 10 + 7 + 1 = 70 characters,
    ''' and after it come 2 break characters, 10 × 40 account characters and 12 × 18 range
    ''' characters. If a slot's lookup or cast throws, that slot adds nothing, and every later field
    ''' moves left.
    ''' </summary>
    Private Function GetData() As String
        Dim strSend As New System.Text.StringBuilder(2000)
        Dim myDate As String

        With strSend
            ' Object Name (input by user)
            .Append(CoreRoutines.GetFixedLengthString(qtxtReportName.Text, 30, " "c, True))

            ' Site from/to
            If Trim(cboSiteFrom.Text) <> "" Then
                ' A blank Text means the empty first entry that LoadRangeDropDowns adds is
                ' selected, so the field becomes spaces and not a value.
                .Append(CoreRoutines.GetFixedLengthString(cboSiteFrom.SelectedValue.ToString(), 4, "0"c, True))
            Else
                .Append(Space(4))
            End If

            If Trim(cboSiteTo.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(cboSiteTo.SelectedValue.ToString(), 4, "0"c, True))
            Else
                .Append(Space(4))
            End If

            ' Category from/to
            If Trim(cboCategoryFrom.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(cboCategoryFrom.SelectedValue.ToString(), 2, "0"c, True))
            Else
                .Append(Space(2))
            End If

            If Trim(cboCategoryTo.Text) <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(cboCategoryTo.SelectedValue.ToString(), 2, "0"c, True))
            Else
                .Append(Space(2))
            End If

            ' Acquire From/to Date
            myDate = CoreRoutines.GetFixedLengthString(Format(qdatFrom.DateOnScreen.Date, "MMddyyyy"), 10, " "c, True)
            ' The date is formatted to eight digits and padded with spaces to 10. If the date
            ' formats to 12311899, ten spaces are sent in place of a date.
            If myDate.Trim = "12311899" Then
                .Append(Space(10))
            Else
                .Append(myDate)
            End If

            myDate = CoreRoutines.GetFixedLengthString(Format(qdatTo.DateOnScreen.Date, "MMddyyyy"), 10, " "c, True)
            If myDate.Trim = "12311899" Then
                .Append(Space(10))
            Else
                .Append(myDate)
            End If

            ' Limit by value greater than :
            If Trim(qmtbAcq.Text) <> "" Then
                ' The KeyPress handler limits this box to digits and backspace, so the text is
                ' padded to 7 with zeros.
                .Append(CoreRoutines.GetFixedLengthString(qmtbAcq.Text, 7, "0"c, False))
            Else
                .Append(Space(7))
            End If

            ' Detail Line Format (space/0)
            .Append(CoreRoutines.GetFixedLengthString(Microsoft.VisualBasic.Left(qcboDetailFormat.Text, 1), 1, " "c, True))

            ' Sorts
            .Append(UcSorts1.GetSortData())

            ' Break
            If UcSorts1.qcbBreak.Text = "* None" Then
                .Append(Space(2))
            Else
                ' PadRight(2) keeps Substring from throwing on a one-character entry. For example,
                ' "A" becomes "A " and "AB-Asset" becomes "AB".
                .Append(CoreRoutines.GetFixedLengthString(UcSorts1.qcbBreak.Text.PadRight(2).Substring(0, 2), 2, "0"c, True))
            End If


            ' Account Selection
            ' Satisfied values are appended here
            Dim intIndex As Integer

            ' Each account control found by name qacct01 to qacct10 adds its ClipText as a
            ' 40-character field.
            For intIndex = 1 To 10
                Try
                    .Append(CoreRoutines.GetFixedLengthString(DirectCast(Me.UcAccountSelection1.grpAcctSelect.Controls.Item("qacct" & String.Format("{0:00}", Val(intIndex))), TELTANORSystem.GUI.Controls.TELTANORAccountClass).ClipText, 40, " "c, True))
                Catch ex As Exception

                End Try
            Next intIndex

            'adhoc fields - uses ucAccountSelection
            'Section for Adhoc-field Selection
            Dim sFieldID As String
            Dim sFromValue As String
            Dim sToValue As String

            ' The field combos are named cboFieldName1 to cboFieldName12 without padding, but the
            ' range boxes use two digits. Each slot adds 2+8+8 = 18 characters. A slot whose combo
            ' has no row picked adds position 00 and its range boxes.
            For intIndex = 1 To 12
                Try
                    sFieldID = DirectCast(Me.UcAccountSelection1.grpRangeSelect.Controls.Item("cboFieldName" & intIndex.ToString), TELTANORSystem.GUI.Controls.TELTANORComboBox).SelectedValue.ToString()
                    sFromValue = DirectCast(Me.UcAccountSelection1.grpRangeSelect.Controls.Item("txtRangeFrom" & String.Format("{0:00}", Val(intIndex))), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text
                    sToValue = DirectCast(Me.UcAccountSelection1.grpRangeSelect.Controls.Item("txtRangeTo" & String.Format("{0:00}", Val(intIndex))), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text

                    'get position
                    .Append(CoreRoutines.GetFixedLengthString(Microsoft.VisualBasic.Right("00" & GetFieldPosition(Microsoft.VisualBasic.Left(sFieldID, 2)), 2), 2, "0"c, True))
                    .Append(CoreRoutines.GetFixedLengthString(sFromValue, 8, " "c, True))
                    .Append(CoreRoutines.GetFixedLengthString(sToValue, 8, " "c, True))
                Catch ex As Exception

                End Try
            Next intIndex 'adhoc fields
        End With

        Return strSend.ToString()
    End Function

    ''' <summary>
    ''' Key presses outside '0' to '9' are rejected, and backspace (code 8) is then allowed again.
    ''' The second check must come after the first one, or backspace would stay blocked.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qmtbAcq.KeyPress
        ' Allow Only Numeric Input
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If

        ' to prevent error on DeleteKey, BackSpaceKey
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' The combos are filled first, so that SelectedIndex = 0 below has an entry to select.
    ''' </summary>
    Private Sub ucFAS070_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Load all required reference file or dropdownlist for this screen
        LoadRangeDropDowns()

        qtxtReportName.Clear()

        cboSiteFrom.SelectedIndex = 0
        cboSiteTo.SelectedIndex = 0

        cboCategoryFrom.SelectedIndex = 0
        cboCategoryTo.SelectedIndex = 0

        qdatFrom.ClearDate()
        qdatTo.ClearDate()

        qmtbAcq.Clear()

        qcboDetailFormat.SelectedIndex = 0

        'initialize UCSorts
        UcSorts1.ClearFields()
        ' The break option and the title are set before SetVisibleFields, which is called last.
        UcSorts1.ShowBreak = True
        UcSorts1.ReportTitle = "FAS070 Sorts/Break Selection"
        UcSorts1.SetVisibleFields()

        'Account prompts are now constructed
        UcAccountSelection1.ClearFields()
        UcAccountSelection1.SetupAccounts()
        UcAccountSelection1.LoadRangeDropDowns()
    End Sub

    Private Function GetFieldName(ByVal FieldID As String) As String
        ' An ID that is not in the dictionary gives an empty name and does not throw.
        If _FieldMasterDictionary.ContainsKey(FieldID) Then
            Dim MyMfile As GLDSYS.M_FIELD_MASTER = _FieldMasterDictionary(FieldID)
            Return MyMfile.FieldName
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Each combo gets an empty first entry before it is bound to its table. That makes index 0
    ''' mean "no limit", which GetData writes as spaces.
    ''' </summary>
    Friend Sub LoadRangeDropDowns()
        Dim Col As String = ""
        Dim Ord As String = ""
        Dim fmt As String = ""
        Col = "Name"
        Ord = " ASC"
        ' Ord starts with a space, so the sort text is "Name  ASC", with two spaces.
        fmt = "{0} {1}"

        Try
            'Trap a specific exception caused by this code, since we know what it is - a DataSource change and
            'setting the sort at about the same time
            EntryPoint._dtFassetSite.DefaultView.Sort = String.Format(fmt, Col, Ord)
        Catch ex As Exception
            'Nothing to do here, code moves on to bind the values regardless, it will be in order no matter how many times
            'we try running the Sort command
        End Try


        With cboSiteFrom
            .Clear()
            'add an empty entry as the first default
            .AddItem("", "")
            .DataSource = EntryPoint._dtFassetSite
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        ' The To combo is bound to its own copy of the table, so it does not share the From
        ' combo's data source or that view's sort.
        Dim sitesCopy As DataTable = EntryPoint._dtFassetSite.Copy
        Col = "Name"
        Ord = " ASC"
        fmt = "{0} {1}"
        Try
            sitesCopy.DefaultView.Sort = String.Format(fmt, Col, Ord)
        Catch ex As Exception
        End Try

        With cboSiteTo
            'Site to
            .Clear()
            .AddItem("", "")
            .DataSource = sitesCopy
            .ValueMember = "No"
            .DisplayMember = "Name"

            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        ' FASCategory 
        Col = "Name"
        Ord = " ASC"
        fmt = "{0} {1}"
        Try
            EntryPoint._dtFassetCategory.DefaultView.Sort = String.Format(fmt, Col, Ord)
        Catch ex As Exception

        End Try

        With cboCategoryFrom
            .Clear()
            .AddItem("", "")
            .DataSource = EntryPoint._dtFassetCategory
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        ' Categories follow the same pattern as sites: a sorted copy, so the To combo is bound
        ' apart from the From combo.
        Dim categoriesCopy As DataTable = EntryPoint._dtFassetCategory.Copy
        Col = "Name"
        Ord = " ASC"
        fmt = "{0} {1}"
        Try
            categoriesCopy.DefaultView.Sort = String.Format(fmt, Col, Ord)
        Catch ex As Exception
        End Try

        With cboCategoryTo
            .Clear()
            .AddItem("", "")
            .DataSource = categoriesCopy
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With
    End Sub

    ''' <summary>
    ''' The asterisk on the Sorts/Break and Accounts tabs is only refreshed when the user switches
    ''' tabs. The code needs at least three tab pages.
    ''' </summary>
    Private Sub tabSelections_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabSelections.SelectedIndexChanged
        If UcSorts1.DefaultsChanged Then
            Me.tabSelections.TabPages(1).Text = "Sorts/Break*"
        Else
            Me.tabSelections.TabPages(1).Text = "Sorts/Break"
        End If

        If UcAccountSelection1.DefaultsChanged Then
            Me.tabSelections.TabPages(2).Text = "Accounts*"
        Else
            Me.tabSelections.TabPages(2).Text = "Accounts"
        End If
    End Sub
End Class
