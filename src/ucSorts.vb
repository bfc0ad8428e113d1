' Provides a user control that lets a report screen pick up to sixteen sort fields, optional
' per-field roll-up levels and a break field, and turns these choices into fixed-width strings.
' Clicking the button passes the first two characters of each sort box to frmSortSelect. Its
' ValuesOutReady event calls UpdateSortValues, which fills the boxes, rebuilds the break list and,
' when roll-ups are shown, calls PopRollups to fill each roll-up list. The number of active slots
' comes from GetBalSheetFieldCount in balance-sheet mode and from CurrentDistRecord.AcNoFields
' otherwise. GetSortData and GetRollupData both key their output by each field's position from
' GetFieldPosition, so sort fields must be chosen before roll-ups mean anything.
Imports TELTANORSystem.Databases.GLDSYS_COMMON
Imports TELTANORSystem.Databases.GLDSYS
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls


Public Class ucSorts

    ''' <summary>
    ''' When True, CheckForChangedDefaults treats a first sort box holding the fund field's
    ''' "mnemonic - short name" text as the default rather than as a change.
    ''' </summary>
    Property HasFundAsDef As Boolean = False

#Region "Properties"
    ''' <summary>
    ''' Recomputed on every read, so it always reflects the boxes as they are at that moment.
    ''' </summary>
    Public ReadOnly Property DefaultsChanged As Boolean
        Get
            Return CheckForChangedDefaults()
        End Get
    End Property
    ''' <summary>
    ''' ShowRollups, ShowBreak and BalSheetOnly are read through their backing fields by
    ''' SetVisibleFields at load, so set them before the control loads or call SetVisibleFields
    ''' again afterwards.
    ''' </summary>
    Property ShowRollups As Boolean = False
    Property ShowBreak As Boolean = False
    Property BalSheetOnly As Boolean = False
    Property ReportTitle As String = ""
    Private _ReportName As String = ""
#End Region

    Private Sub ucSorts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.qbttnSorts.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap()
        SetVisibleFields()
    End Sub

    Private Sub qbttnSorts_Click(sender As Object, e As EventArgs) Handles qbttnSorts.Click


        frmSortSelect.BalSheetOnly = Me._BalSheetOnly
        ' Removing the handler before adding it keeps exactly one subscription however many times
        ' the button is clicked, so UpdateSortValues runs once per result.
        RemoveHandler frmSortSelect.ValuesOutReady, AddressOf UpdateSortValues
        AddHandler frmSortSelect.ValuesOutReady, AddressOf UpdateSortValues

        ' Only the two-character mnemonic of each box is passed in, in slot order; an empty box
        ' gives an empty entry.
        Dim sortMnemonics As String() = {Strings.Left(Me.qtxtSort01.Text, 2), Strings.Left(Me.qtxtSort02.Text, 2), Strings.Left(Me.qtxtSort03.Text, 2), Strings.Left(Me.qtxtSort04.Text, 2),
            Strings.Left(Me.qtxtSort05.Text, 2), Strings.Left(Me.qtxtSort06.Text, 2), Strings.Left(Me.qtxtSort07.Text, 2), Strings.Left(Me.qtxtSort08.Text, 2),
            Strings.Left(Me.qtxtSort09.Text, 2), Strings.Left(Me.qtxtSort10.Text, 2), Strings.Left(Me.qtxtSort11.Text, 2), Strings.Left(Me.qtxtSort12.Text, 2),
            Strings.Left(Me.qtxtSort13.Text, 2), Strings.Left(Me.qtxtSort14.Text, 2), Strings.Left(Me.qtxtSort15.Text, 2), Strings.Left(Me.qtxtSort16.Text, 2)}
        frmSortSelect.ValuesIn = sortMnemonics
        frmSortSelect.ReportTitle = _ReportTitle
        ' Show does not wait for the form, so this method returns at once and the result arrives
        ' later through ValuesOutReady.
        frmSortSelect.Show()


    End Sub

    ''' <summary>
    ''' Returns True as soon as any active slot differs from the blank default: a non-empty sort
    ''' box, a non-empty roll-up box, or a break choice other than the first item.
    ''' </summary>
    Private Function CheckForChangedDefaults() As Boolean
        Dim bRet As Boolean = False
        Dim fieldcount As Integer
        'field count
        If Me._BalSheetOnly = True Then
            fieldcount = GetBalSheetFieldCount()
        Else
            fieldcount = CurrentDistRecord.AcNoFields
        End If
        Dim fundcombine As String = ""
        If Me._HasFundAsDef = True Then  'have to combine fund and description for compare
            ' FundLoc is one-based, hence the minus one; the trimmed mnemonic and short name
            ' joined by " - " form the text slot 1 holds when the fund is the default.
            Dim fundfieldmaster As M_FIELD_MASTER = _FieldMasterDictionary(CurrentDistRecord.AcFieldId(CurrentDistRecord.FundLoc - 1))
            fundcombine = Trim(fundfieldmaster.FieldMnemonic) & " - " & Trim(fundfieldmaster.FieldNameShort)
        End If

        For i = 1 To fieldcount
            'check for first field to compare.
            Try
                ' If a slot's control is missing, CType yields Nothing and reading .Text throws;
                ' the empty Catch then skips that slot.
                If CType(Me.GroupBox1.Controls("qtxtSort" & String.Format("{0:00}", i)), TELTANORTextBox).Text <> "" Then
                    ' Only slot 1 can hold the fund default; a matching value there is ignored,
                    ' but that slot's roll-up box is still checked below.
                    If i = 1 And Me._HasFundAsDef = True Then
                        If Me.qtxtSort01.Text = fundcombine Then
                            'skip this one.
                        Else
                            bRet = True
                            Exit For
                        End If
                    Else
                        bRet = True
                        Exit For
                    End If
                End If
                If CType(Me.GroupBox1.Controls("qcboRollup" & String.Format("{0:00}", i)), TELTANORComboBox).Text <> "" Then
                    bRet = True
                    Exit For
                End If
            Catch ex As Exception

            End Try

        Next
        'Old records have no break value.
        If Me._ShowBreak = True Then
            ' Index 0 is the "* None" entry once UpdateSortValues has built the list.
            If Me.qcbBreak.SelectedIndex = 0 Then
                'no change
            Else
                bRet = True
            End If
        End If
        Return bRet
    End Function

    Private Sub UpdateSortValues()
        Dim pdict As Dictionary(Of String, IMasterfileRetriever).Enumerator
        ' Unsubscribing first makes this a one-shot handler; the next button click subscribes it
        ' again.
        RemoveHandler frmSortSelect.ValuesOutReady, AddressOf UpdateSortValues
        ' ValuesOut must hold at least sixteen entries, or the assignments below throw.
        Dim sortValues() As String = frmSortSelect.ValuesOut
        Me.qtxtSort01.Text = sortValues(0)
        Me.qtxtSort02.Text = sortValues(1)
        Me.qtxtSort03.Text = sortValues(2)
        Me.qtxtSort04.Text = sortValues(3)
        Me.qtxtSort05.Text = sortValues(4)
        Me.qtxtSort06.Text = sortValues(5)
        Me.qtxtSort07.Text = sortValues(6)
        Me.qtxtSort08.Text = sortValues(7)
        Me.qtxtSort09.Text = sortValues(8)
        Me.qtxtSort10.Text = sortValues(9)
        Me.qtxtSort11.Text = sortValues(10)
        Me.qtxtSort12.Text = sortValues(11)
        Me.qtxtSort13.Text = sortValues(12)
        Me.qtxtSort14.Text = sortValues(13)
        Me.qtxtSort15.Text = sortValues(14)
        Me.qtxtSort16.Text = sortValues(15)

        With Me.qcbBreak
            ' The current break text is kept so that the same choice can be reselected after the
            ' list is rebuilt.
            Dim tvText As String = .Text
            .Clear()
            ' The none entry carries a two-space value, the same width as the padded mnemonics
            ' added below.
            .AddItem("* None", "  ")
            .SelectedIndex = 0
            For Each item As String In sortValues
                ' In VB, comparing a String with Nothing treats Nothing as an empty string, so
                ' blank slots add no break item.
                If item <> Nothing Then
                    'get the designated value
                    pdict = _SortDictionary.GetEnumerator
                    ' Linear scan of _SortDictionary for the entry whose mnemonic equals the slot
                    ' value; Exit Do stops at the first match, so break items follow sort order
                    ' and an unmatched value adds nothing.
                    Do While pdict.MoveNext
                        With pdict.Current
                            Select Case CType(.Value, M_FIELD_MASTER).FieldMnemonic
                                Case item
                                    ' Example: a one-letter mnemonic "A" named "Account" becomes
                                    ' the text "A  - Account" with the value "A ".
                                    Me.qcbBreak.AddItem(CType(.Value, M_FIELD_MASTER).FieldMnemonic.PadRight(2, " ") & " - " & CType(.Value, M_FIELD_MASTER).FieldName, CType(.Value, M_FIELD_MASTER).FieldMnemonic.PadRight(2, " "))
                                    If tvText = CType(.Value, M_FIELD_MASTER).FieldMnemonic.PadRight(2, " ") & " - " & CType(.Value, M_FIELD_MASTER).FieldName Then
                                        Me.qcbBreak.SelectedIndex = Me.qcbBreak.FindStringExact(tvText)
                                    End If
                                    Exit Do
                            End Select
                        End With
                    Loop
                End If
            Next
        End With


        ' Closed only after its ValuesOut has been read.
        frmSortSelect.Close()
        'Close the form
        If ShowRollups = True Then
            ' Roll-up lists depend on the new sort fields, so they are rebuilt here.
            PopRollups()
        End If

    End Sub

    ''' <summary>
    ''' Shows sort boxes for the first fieldcount slots and hides the rest; roll-up boxes in shown
    ''' slots follow ShowRollups, and the break label and list follow ShowBreak.
    ''' </summary>
    Friend Sub SetVisibleFields()
        Me.lblBreak.Visible = _ShowBreak
        Me.qcbBreak.Visible = _ShowBreak
        Me.lblRollup.Visible = _ShowRollups
        Dim fieldcount As Integer
        If _BalSheetOnly = True Then
            fieldcount = GetBalSheetFieldCount()
        Else
            fieldcount = CurrentDistRecord.AcNoFields
        End If
        ' The count is not capped, so a count above 16 still shows only the 16 boxes; a missing
        ' control is skipped by the empty Catch.
        For i = 1 To 16
            Try
                If i <= fieldcount Then
                    CType(GroupBox1.Controls("qtxtSort" & String.Format("{0:00}", i)), TELTANORTextBox).Visible = True
                    CType(GroupBox1.Controls("qcboRollup" & String.Format("{0:00}", i)), TELTANORComboBox).Visible = _ShowRollups
                Else
                    CType(GroupBox1.Controls("qtxtSort" & String.Format("{0:00}", i)), TELTANORTextBox).Visible = False
                    CType(GroupBox1.Controls("qcboRollup" & String.Format("{0:00}", i)), TELTANORComboBox).Visible = False
                End If
            Catch ex As Exception

            End Try
        Next
    End Sub

    ''' <summary>
    ''' Builds a 32-character string of sixteen two-digit pairs indexed by field position, each
    ''' holding the sort order number chosen for that field or "00". Example: if slot 1 holds the
    ''' field at position 3 and slot 2 the field at position 1, pairs 1 and 3 become "02" and "01",
    ''' giving "020001" followed by 26 zeros.
    ''' </summary>
    Friend Function GetSortData() As String
        ' A VB upper bound of 16 gives indexes 0 to 16; the loop below emits only indexes 0 to 15.
        Dim sortarr(16) As String
        Dim sortString As String = ""
        'sorts are saved as the positions in sort order.
        Try
            ' If GetFieldPosition throws, or returns a position whose index falls outside the
            ' array, the Catch leaves that pair as "00"; when two slots name the same field, the
            ' later slot's number overwrites the earlier one.
            sortarr(GetFieldPosition(Strings.Left(Me.qtxtSort01.Text, 2)) - 1) = "01"
        Catch ex As Exception

        End Try
        Try
            sortarr(GetFieldPosition(Strings.Left(Me.qtxtSort02.Text, 2)) - 1) = "02"
        Catch ex As Exception

        End Try
        Try
            sortarr(GetFieldPosition(Strings.Left(Me.qtxtSort03.Text, 2)) - 1) = "03"
        Catch ex As Exception

        End Try
        Try
            sortarr(GetFieldPosition(Strings.Left(Me.qtxtSort04.Text, 2)) - 1) = "04"
        Catch ex As Exception

        End Try
        Try
            sortarr(GetFieldPosition(Strings.Left(Me.qtxtSort05.Text, 2)) - 1) = "05"
        Catch ex As Exception

        End Try
        Try
            sortarr(GetFieldPosition(Strings.Left(Me.qtxtSort06.Text, 2)) - 1) = "06"
        Catch ex As Exception

        End Try
        Try
            sortarr(GetFieldPosition(Strings.Left(Me.qtxtSort07.Text, 2)) - 1) = "07"
        Catch ex As Exception

        End Try
        Try
            sortarr(GetFieldPosition(Strings.Left(Me.qtxtSort08.Text, 2)) - 1) = "08"
        Catch ex As Exception

        End Try
        Try
            sortarr(GetFieldPosition(Strings.Left(Me.qtxtSort09.Text, 2)) - 1) = "09"
        Catch ex As Exception

        End Try
        Try
            sortarr(GetFieldPosition(Strings.Left(Me.qtxtSort10.Text, 2)) - 1) = "10"
        Catch ex As Exception

        End Try
        Try
            sortarr(GetFieldPosition(Strings.Left(Me.qtxtSort11.Text, 2)) - 1) = "11"
        Catch ex As Exception

        End Try
        Try
            sortarr(GetFieldPosition(Strings.Left(Me.qtxtSort12.Text, 2)) - 1) = "12"
        Catch ex As Exception

        End Try
        Try
            sortarr(GetFieldPosition(Strings.Left(Me.qtxtSort13.Text, 2)) - 1) = "13"
        Catch ex As Exception

        End Try
        Try
            sortarr(GetFieldPosition(Strings.Left(Me.qtxtSort14.Text, 2)) - 1) = "14"
        Catch ex As Exception

        End Try
        Try
            sortarr(GetFieldPosition(Strings.Left(Me.qtxtSort15.Text, 2)) - 1) = "15"
        Catch ex As Exception

        End Try
        Try
            sortarr(GetFieldPosition(Strings.Left(Me.qtxtSort16.Text, 2)) - 1) = "16"
        Catch ex As Exception

        End Try
        For i = 0 To 15
            If sortarr(i) = "" Then
                sortString = String.Concat(sortString, "00")
            Else
                sortString = String.Concat(sortString, sortarr(i))
            End If
        Next
        Return sortString
    End Function

    ''' <summary>
    ''' Uses the same layout as GetSortData: sixteen two-character pairs keyed by the field position
    ''' of each sort slot's mnemonic, each holding that slot's roll-up level padded by ZeroPad, or
    ''' "00". Example: slot 1 on the field at position 2 with roll-up "3" gives "00", then
    ''' ZeroPad("3", 2), then 28 zeros.
    ''' </summary>
    Friend Function GetRollupData() As String
        Dim rollupString As String = ""
        Dim tempsort(16) As String
        Dim i As Integer = 0
        'sorting had to be done first. Now roll-up.
        For i = 0 To 15
            Dim testValue As String = ""
            Dim fieldsortnum As Integer
            ' Read outside the Try, so all sixteen sort boxes must exist in GroupBox1; a missing
            ' one ends the method with an exception.
            Dim key As String = Strings.Left(CType(Me.GroupBox1.Controls("qtxtSort" & String.Format("{0:00}", i + 1)), TELTANORTextBox).Text, 2)
            Try
                fieldsortnum = GetFieldPosition(key) - 1
                testValue = CType(Me.GroupBox1.Controls("qcboRollup" & String.Format("{0:00}", i + 1)), TELTANORComboBox).Text
                ' The blank " " item trims to nothing and is stored empty, so it ends up as "00"
                ' below.
                If Trim(testValue) <> "" Then testValue = ZeroPad(testValue, 2) Else testValue = ""
                ' As in GetSortData, two slots on one field leave the later slot's value.
                tempsort(fieldsortnum) = testValue
            Catch ex As Exception
                'do nothing
            End Try
        Next
        For i = 0 To 15
            If tempsort(i) = "" Then
                rollupString = String.Concat(rollupString, "00")
            Else
                rollupString = String.Concat(rollupString, tempsort(i))
            End If
        Next
        Return rollupString
    End Function

    ''' <summary>
    ''' Resets all sixteen sort and roll-up boxes and disables the roll-ups until PopRollups
    ''' re-enables those with a sort field; qcbBreak is left untouched.
    ''' </summary>
    Friend Sub ClearFields()
        Me.qtxtSort01.Clear()
        Me.qtxtSort02.Clear()
        Me.qtxtSort03.Clear()
        Me.qtxtSort04.Clear()
        Me.qtxtSort05.Clear()
        Me.qtxtSort06.Clear()
        Me.qtxtSort07.Clear()
        Me.qtxtSort08.Clear()
        Me.qtxtSort09.Clear()
        Me.qtxtSort10.Clear()
        Me.qtxtSort11.Clear()
        Me.qtxtSort12.Clear()
        Me.qtxtSort13.Clear()
        Me.qtxtSort14.Clear()
        Me.qtxtSort15.Clear()
        Me.qtxtSort16.Clear()
        Me.qcboRollup01.Clear()
        Me.qcboRollup02.Clear()
        Me.qcboRollup03.Clear()
        Me.qcboRollup04.Clear()
        Me.qcboRollup05.Clear()
        Me.qcboRollup06.Clear()
        Me.qcboRollup07.Clear()
        Me.qcboRollup08.Clear()
        Me.qcboRollup09.Clear()
        Me.qcboRollup10.Clear()
        Me.qcboRollup11.Clear()
        Me.qcboRollup12.Clear()
        Me.qcboRollup13.Clear()
        Me.qcboRollup14.Clear()
        Me.qcboRollup15.Clear()
        Me.qcboRollup16.Clear()
        Me.qcboRollup01.Enabled = False
        Me.qcboRollup02.Enabled = False
        Me.qcboRollup03.Enabled = False
        Me.qcboRollup04.Enabled = False
        Me.qcboRollup05.Enabled = False
        Me.qcboRollup06.Enabled = False
        Me.qcboRollup07.Enabled = False
        Me.qcboRollup08.Enabled = False
        Me.qcboRollup09.Enabled = False
        Me.qcboRollup10.Enabled = False
        Me.qcboRollup11.Enabled = False
        Me.qcboRollup12.Enabled = False
        Me.qcboRollup13.Enabled = False
        Me.qcboRollup14.Enabled = False
        Me.qcboRollup15.Enabled = False
        Me.qcboRollup16.Enabled = False
    End Sub
    ''' <summary>
    ''' Does nothing unless ShowRollups is set. For each active slot with a sort field, it enables
    ''' the roll-up box and refills it with a blank item plus levels 1 through that field's length;
    ''' slots without a field are disabled. Example: a field whose AcFieldLen entry is 4 gets " ",
    ''' "1", "2", "3", "4".
    ''' </summary>
    Friend Sub PopRollups()
        If Me._ShowRollups = True Then
            Dim iC As Integer
            If _BalSheetOnly = True Then
                iC = GetBalSheetFieldCount()
            Else
                iC = CurrentDistRecord.AcNoFields
            End If
            For i As Integer = 1 To 16
                Try
                    If i <= iC Then
                        Dim tvrollup As TELTANORSystem.GUI.Controls.TELTANORComboBox = CType(Me.GroupBox1.Controls("qcboRollup" & String.Format("{0:00}", i)), TELTANORSystem.GUI.Controls.TELTANORComboBox)
                        Dim tvsort As String = CType(Me.GroupBox1.Controls("qtxtSort" & String.Format("{0:00}", i)), TELTANORTextBox).Text
                        If Trim(tvsort) <> "" Then
                            tvrollup.Enabled = True
                            tvsort = Strings.Left(tvsort, 2) 'only want the left 2 characters
                        Else

                            tvrollup.Enabled = False
                            ' Jumping to NextValue skips the refill, so a disabled box keeps
                            ' whatever items it already had.
                            GoTo NextValue
                        End If
                        ' GetFieldPosition is one-based, hence the minus one when indexing
                        ' AcFieldLen; if this throws, the Catch leaves the box enabled with its
                        ' previous items.
                        Dim lengthvalue As Integer = CurrentDistRecord.AcFieldLen(GetFieldPosition(tvsort) - 1)  'starts at base 1
                        tvrollup.Clear()
                        tvrollup.AddItem(" ")
                        For j As Integer = 1 To lengthvalue
                            tvrollup.AddItem(j.ToString)
                        Next
                        tvrollup = Nothing
                    End If
                Catch ex As Exception
                    'do nothing

                End Try
NextValue:
            Next


        End If


    End Sub

End Class
