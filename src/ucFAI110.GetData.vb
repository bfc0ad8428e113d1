' Builds a fixed-width parameter record from the report's input controls and prepares those
' controls for entry. GetData reads the controls on frmReport.FAI110 in a fixed order and joins
' them into one string, padding each value to a set width, so a field's meaning comes only from
' its position. On Load, inventory sets are loaded first and then categories. LoadCategories
' caches category number/name pairs in _Categories, guarded by _GotCats. It then refills five
' category combos with "key - value" items, which GetData later cuts back to their two leading
' characters. NumericKeyPressCheck and TextBox_Enter have event-handler signatures: one lets only
' digits and backspace through, the other selects a box's text on entry.
Partial Public Class ucFAI110
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Concatenates the control values into one record in a fixed order. Inserting, removing or
    ''' resizing any Append shifts every later field, so whatever parses the record must change with
    ''' it. Text values go through GetFixedLengthString with a width, a space pad and True. If each
    ''' call returns exactly its width, the layout totals 506 characters, and the inventory date
    ''' lands at 464 as noted below.
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New System.Text.StringBuilder(2000)

        With sb
            ' Report name fills the first 30 characters, positions 0-29 when widths are exact.
            ' Casting each control to Control means only the base Text property is read.
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtReportName, Control).Text, 30, " "c, True))
            ' LoadCategories builds the category combo items as "key - value", so Left(text, 2)
            ' keeps the leading key; for example, "05 - Chairs" gives "05". An empty combo writes
            ' two spaces so the slot keeps its width.
            If CType(frmReport.FAI110.qcboCat1, Control).Text <> "" Then .Append(Strings.Left(CType(frmReport.FAI110.qcboCat1, Control).Text, 2)) Else .Append(Space(2))
            ' Ten 4-wide type codes follow each category, so one category block is 2 + 10 × 4 = 42
            ' characters. The five blocks occupy positions 30 through 239.
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType1_01, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType1_02, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType1_03, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType1_04, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType1_05, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType1_06, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType1_07, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType1_08, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType1_09, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType1_10, Control).Text, 4, " "c, True))
            If CType(frmReport.FAI110.qcboCat2, Control).Text <> "" Then .Append(Strings.Left(CType(frmReport.FAI110.qcboCat2, Control).Text, 2)) Else .Append(Space(2))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType2_01, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType2_02, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType2_03, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType2_04, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType2_05, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType2_06, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType2_07, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType2_08, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType2_09, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType2_10, Control).Text, 4, " "c, True))
            If CType(frmReport.FAI110.qcboCat3, Control).Text <> "" Then .Append(Strings.Left(CType(frmReport.FAI110.qcboCat3, Control).Text, 2)) Else .Append(Space(2))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType3_01, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType3_02, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType3_03, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType3_04, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType3_05, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType3_06, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType3_07, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType3_08, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType3_09, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType3_10, Control).Text, 4, " "c, True))
            If CType(frmReport.FAI110.qcboCat4, Control).Text <> "" Then .Append(Strings.Left(CType(frmReport.FAI110.qcboCat4, Control).Text, 2)) Else .Append(Space(2))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType4_01, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType4_02, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType4_03, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType4_04, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType4_05, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType4_06, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType4_07, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType4_08, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType4_09, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType4_10, Control).Text, 4, " "c, True))
            If CType(frmReport.FAI110.qcboCat5, Control).Text <> "" Then .Append(Strings.Left(CType(frmReport.FAI110.qcboCat5, Control).Text, 2)) Else .Append(Space(2))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType5_01, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType5_02, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType5_03, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType5_04, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType5_05, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType5_06, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType5_07, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType5_08, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType5_09, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtType5_10, Control).Text, 4, " "c, True))
            ' Ten 4-wide site codes follow the fifth block: 40 characters at positions 240-279
            ' under exact widths.
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtSite01, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtSite02, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtSite03, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtSite04, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtSite05, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtSite06, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtSite07, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtSite08, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtSite09, Control).Text, 4, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtSite10, Control).Text, 4, " "c, True))
            ' Buildings and rooms switch to 8-wide slots. The ten buildings fill 280-359, and the
            ' ten rooms fill 360-439.
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtBldg01, Control).Text, 8, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtBldg02, Control).Text, 8, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtBldg03, Control).Text, 8, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtBldg04, Control).Text, 8, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtBldg05, Control).Text, 8, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtBldg06, Control).Text, 8, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtBldg07, Control).Text, 8, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtBldg08, Control).Text, 8, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtBldg09, Control).Text, 8, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtBldg10, Control).Text, 8, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtRoom01, Control).Text, 8, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtRoom02, Control).Text, 8, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtRoom03, Control).Text, 8, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtRoom04, Control).Text, 8, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtRoom05, Control).Text, 8, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtRoom06, Control).Text, 8, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtRoom07, Control).Text, 8, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtRoom08, Control).Text, 8, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtRoom09, Control).Text, 8, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtRoom10, Control).Text, 8, " "c, True))
            ' Local, state and federal take 8 characters each at 440-463, which puts the date at
            ' 464.
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtLocal, Control).Text, 8, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtState, Control).Text, 8, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtFederal, Control).Text, 8, " "c, True))
            ' The inventory date goes in as MMddyy at offset 464, six blanks when none is shown.
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(If(isZeroDate(frmReport.FAI110.qdatInvDate.DateOnScreen), "", Format(frmReport.FAI110.qdatInvDate.DateOnScreen, "MMddyy")), 6, " "c, True))
            ' Cost bounds are copied as typed, 14 characters each at 470-497. No numeric check or
            ' formatting happens here, so any conversion is left to whatever reads the record.
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtCostRangeFrom, Control).Text, 14, " "c, True))
            .Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(CType(frmReport.FAI110.qtxtCostRangeTo, Control).Text, 14, " "c, True))
            ' The next two combos each add only their first character, at positions 498 and 499. A
            ' blank selection becomes one space so the offsets after it still hold.
            If CType(frmReport.FAI110.qcboBCStatus, Control).Text <> "" Then .Append(Strings.Left(CType(frmReport.FAI110.qcboBCStatus, Control).Text, 1)) Else .Append(Space(1))
            If CType(frmReport.FAI110.qcboUpdMode, Control).Text <> "" Then .Append(Strings.Left(CType(frmReport.FAI110.qcboUpdMode, Control).Text, 1)) Else .Append(Space(1))
            ' The inventory set keeps up to six leading characters of the combo text, or six
            ' spaces when nothing is chosen. This closes the record at position 505.
            If CType(frmReport.FAI110.qcboInvSet, Control).Text <> "" Then .Append(Strings.Left(CType(frmReport.FAI110.qcboInvSet, Control).Text, 6)) Else .Append(Space(6))
        End With

        ' The 2000 passed to the StringBuilder is only its starting capacity and does not cap the
        ' length of the returned record.
        Return sb.ToString
    End Function
    ''' <summary>
    ''' Setting Handled to True makes the control discard the keystroke, so only digits and
    ''' backspace reach a box wired to this handler.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        ' Codes 48 to 57 are the characters '0' to '9', so every other key is swallowed, including
        ' minus and the decimal point.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        ' Backspace (code 8) falls outside 48-57 and was just marked handled, so this later line
        ' re-allows it. Swapping the two lines would block deleting with backspace.
        If Asc(e.KeyChar) = 8 Then e.Handled = False
    End Sub
    ''' <summary>
    ''' Until LoadCategories runs, the five category combos have no items.
    ''' </summary>
    Private Sub ucFAI110_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadInvSets()
        LoadCategories()
    End Sub
    ''' <summary>
    ''' Selecting the whole text on entry means typing replaces the old value instead of appending
    ''' to it. Senders that are not a TELTANORTextBox are ignored.
    ''' </summary>
    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim qtb As TELTANORSystem.GUI.Controls.TELTANORTextBox = TryCast(sender, TELTANORSystem.GUI.Controls.TELTANORTextBox)

        If qtb IsNot Nothing Then

            qtb.SelectAll()

        End If

    End Sub


    ''' <summary>
    ''' Entries whose division number matches the user's are kept. Others are kept only when
    ''' __AllCats is set and EntryPoint.IsDevMode is true.
    ''' </summary>
    Private Sub LoadCategories()

        Dim kvp As KeyValuePair(Of String, String)
        Dim cat As TELTANORSystem.Databases.FASSET.CATEGORY = Nothing

        ' _Categories is built at most once: after a pass that saw at least one dictionary entry,
        ' later calls only refresh the combos from the cached _Categories. With a null dictionary
        ' nothing is built, and the combos are refilled from whatever _Categories already holds.
        If Not _GotCats AndAlso _FASSETCategoryDictionary IsNot Nothing Then

            cat = Nothing
            For Each item As KeyValuePair(Of String, TELTANORSystem.TELTANORNetBase.IMasterfileRetriever) In _FASSETCategoryDictionary

                Try
                    ' The dictionary values are typed as IMasterfileRetriever, so each one is cast
                    ' to CATEGORY. A value of any other type throws, and the empty Catch skips it.
                    cat = CType(item.Value, TELTANORSystem.Databases.FASSET.CATEGORY)

                    ' DiNo is trimmed and both sides go through CInt, so a DiNo of " 07" matches a
                    ' user division that converts to 7. A blank or non-numeric DiNo throws, and
                    ' that entry is dropped without notice.
                    If CInt(cat.DiNo.Trim) = CInt(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo) Then
                        ' If _Categories rejects a repeated category number, the exception is
                        ' caught and the later entry is dropped, so the first name stays.
                        _Categories.Add(cat.No, cat.Name)
                    Else
                        If __AllCats And EntryPoint.IsDevMode Then
                            _Categories.Add(cat.No, cat.Name)
                        End If
                    End If
                Catch ex As Exception

                End Try
                ' This is set inside the loop after the Try, so it becomes True once any entry is
                ' processed, whether or not that entry was added. An empty dictionary leaves it
                ' False, and the next call tries again.
                _GotCats = True

            Next

        End If
        ' Clearing first stops repeated calls, such as a second Load, from duplicating combo
        ' items.
        qcboCat1.Items.Clear()
        qcboCat2.Items.Clear()
        qcboCat3.Items.Clear()
        qcboCat4.Items.Clear()
        qcboCat5.Items.Clear()

        ' All five combos get the same list, in _Categories' enumeration order.
        For Each kvp In _Categories
            Try
                ' Item text is the key, then " - ", then the name. GetData relies on the key
                ' coming first and keeps only its first two characters, so any longer key is cut
                ' in the record.
                qcboCat1.Items.Add(kvp.Key & " - " & kvp.Value)
                qcboCat2.Items.Add(kvp.Key & " - " & kvp.Value)
                qcboCat3.Items.Add(kvp.Key & " - " & kvp.Value)
                qcboCat4.Items.Add(kvp.Key & " - " & kvp.Value)
                qcboCat5.Items.Add(kvp.Key & " - " & kvp.Value)
            Catch ex As Exception

            End Try
        Next kvp

    End Sub

End Class
