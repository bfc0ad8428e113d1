' Builds one fixed-width text record from the fields of the FAI730 report screen, and supplies the
' keyboard, focus and load handlers used with that screen. GetData reads every value through
' frmReport.FAI730 rather than through Me, casting each control to TextBox or ComboBox, so that
' form and its controls must exist when it runs. Fields are appended strictly left to right, so
' the position of each value in the record depends only on the widths appended before it. The
' key-press and enter handlers carry no Handles clause, so they act only on controls attached to
' them with AddHandler.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

Partial Public Class ucFAI730
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Returns the record as one string laid out as: report name (30), then five category blocks,
    ''' each a 2-character code plus ten 4-character type fields, then ten 4-character site fields,
    ''' ten 6-character disp fields, ten 6-character set fields and three 6-character dates. If each
    ''' GetFixedLengthString call returns exactly the width asked for, the total is 30 + 5 × 42 + 40
    ''' + 60 + 60 + 18 = 418 characters, so the 2,000 given to the StringBuilder is its starting
    ''' capacity and not the record length.
    ''' </summary>
    Private Function GetData() As String
        'Need to collect all the data and format it into a string that is output at 2,000 characters.

        Dim sb As New Text.StringBuilder(2000), tmpDate As String

        ' Every call inside this block appends to sb in order, so moving, adding or removing a
        ' line shifts the offset of every later field and changes the layout that any reader of
        ' the record must parse.
        With sb
            ' Each padded field goes through GetFixedLengthString with the text, a width, a space
            ' as pad character and True; the same pattern is used for every padded field, so only
            ' the second argument differs between field widths.
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtReportName, TextBox).Text, 30, " ", True))
            ' An empty category selection is written as two spaces so the ten type fields after it
            ' keep their offsets; a non-empty one contributes Strings.Left of its text, which
            ' takes at most the first two characters and does not pad.
            If CType(frmReport.FAI730.qcboCat1, ComboBox).Text <> "" Then
                .Append(Strings.Left(CType(frmReport.FAI730.qcboCat1, ComboBox).Text, 2))
            Else
                .Append(Space(2))
            End If

            ' Ten 4-character type fields follow category 1; with the 30-character name and the
            ' 2-character code in front, this block spans zero-based offsets 32 to 71.
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType1_01, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType1_02, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType1_03, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType1_04, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType1_05, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType1_06, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType1_07, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType1_08, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType1_09, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType1_10, TextBox).Text, 4, " ", True))
            ' Categories 2 to 5 repeat the same pattern, each adding 2 + 10 × 4 = 42 characters,
            ' so category 2 starts at offset 72, category 3 at 114, category 4 at 156 and category
            ' 5 at 198.
            If CType(frmReport.FAI730.qcboCat2, ComboBox).Text <> "" Then
                .Append(Strings.Left(CType(frmReport.FAI730.qcboCat2, ComboBox).Text, 2))
            Else
                .Append(Space(2))
            End If

            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType2_01, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType2_02, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType2_03, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType2_04, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType2_05, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType2_06, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType2_07, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType2_08, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType2_09, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType2_10, TextBox).Text, 4, " ", True))
            If CType(frmReport.FAI730.qcboCat3, ComboBox).Text <> "" Then
                .Append(Strings.Left(CType(frmReport.FAI730.qcboCat3, ComboBox).Text, 2))
            Else
                .Append(Space(2))
            End If

            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType3_01, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType3_02, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType3_03, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType3_04, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType3_05, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType3_06, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType3_07, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType3_08, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType3_09, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType3_10, TextBox).Text, 4, " ", True))
            If CType(frmReport.FAI730.qcboCat4, ComboBox).Text <> "" Then
                .Append(Strings.Left(CType(frmReport.FAI730.qcboCat4, ComboBox).Text, 2))
            Else
                .Append(Space(2))
            End If

            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType4_01, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType4_02, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType4_03, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType4_04, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType4_05, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType4_06, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType4_07, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType4_08, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType4_09, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType4_10, TextBox).Text, 4, " ", True))
            If CType(frmReport.FAI730.qcboCat5, ComboBox).Text <> "" Then
                .Append(Strings.Left(CType(frmReport.FAI730.qcboCat5, ComboBox).Text, 2))
            Else
                .Append(Space(2))
            End If

            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType5_01, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType5_02, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType5_03, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType5_04, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType5_05, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType5_06, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType5_07, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType5_08, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType5_09, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtType5_10, TextBox).Text, 4, " ", True))

            ' The ten site fields start at offset 240, right after the fifth category block, and
            ' take 4 characters each.
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtSite01, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtSite02, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtSite03, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtSite04, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtSite05, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtSite06, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtSite07, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtSite08, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtSite09, TextBox).Text, 4, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtSite10, TextBox).Text, 4, " ", True))

            ' The disp fields are 6 characters wide, not 4, so this block runs from offset 280 to
            ' 339.
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtDisp01, TextBox).Text, 6, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtDisp02, TextBox).Text, 6, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtDisp03, TextBox).Text, 6, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtDisp04, TextBox).Text, 6, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtDisp05, TextBox).Text, 6, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtDisp06, TextBox).Text, 6, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtDisp07, TextBox).Text, 6, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtDisp08, TextBox).Text, 6, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtDisp09, TextBox).Text, 6, " ", True))
            .Append(GetFixedLengthString(CType(frmReport.FAI730.qtxtDisp10, TextBox).Text, 6, " ", True))


            ' Each set field passes through ReturnID only when its text box is non-empty; an empty
            ' box skips ReturnID and is written as six spaces, which keeps the set block at 60
            ' characters starting at offset 340.
            If CType(frmReport.FAI730.qtxtSet01, TextBox).Text <> "" Then
                .Append(GetFixedLengthString(ReturnID(CType(frmReport.FAI730.qtxtSet01, TextBox).Text), 6, " ", True))
            Else
                .Append(Space(6))
            End If
            If CType(frmReport.FAI730.qtxtSet02, TextBox).Text <> "" Then
                .Append(GetFixedLengthString(ReturnID(CType(frmReport.FAI730.qtxtSet02, TextBox).Text), 6, " ", True))
            Else
                .Append(Space(6))
            End If
            If CType(frmReport.FAI730.qtxtSet03, TextBox).Text <> "" Then
                .Append(GetFixedLengthString(ReturnID(CType(frmReport.FAI730.qtxtSet03, TextBox).Text), 6, " ", True))
            Else
                .Append(Space(6))
            End If
            If CType(frmReport.FAI730.qtxtSet04, TextBox).Text <> "" Then
                .Append(GetFixedLengthString(ReturnID(CType(frmReport.FAI730.qtxtSet04, TextBox).Text), 6, " ", True))
            Else
                .Append(Space(6))
            End If
            If CType(frmReport.FAI730.qtxtSet05, TextBox).Text <> "" Then
                .Append(GetFixedLengthString(ReturnID(CType(frmReport.FAI730.qtxtSet05, TextBox).Text), 6, " ", True))
            Else
                .Append(Space(6))
            End If
            If CType(frmReport.FAI730.qtxtSet06, TextBox).Text <> "" Then
                .Append(GetFixedLengthString(ReturnID(CType(frmReport.FAI730.qtxtSet06, TextBox).Text), 6, " ", True))
            Else
                .Append(Space(6))
            End If
            If CType(frmReport.FAI730.qtxtSet07, TextBox).Text <> "" Then
                .Append(GetFixedLengthString(ReturnID(CType(frmReport.FAI730.qtxtSet07, TextBox).Text), 6, " ", True))
            Else
                .Append(Space(6))
            End If
            If CType(frmReport.FAI730.qtxtSet08, TextBox).Text <> "" Then
                .Append(GetFixedLengthString(ReturnID(CType(frmReport.FAI730.qtxtSet08, TextBox).Text), 6, " ", True))
            Else
                .Append(Space(6))
            End If
            If CType(frmReport.FAI730.qtxtSet09, TextBox).Text <> "" Then
                .Append(GetFixedLengthString(ReturnID(CType(frmReport.FAI730.qtxtSet09, TextBox).Text), 6, " ", True))
            Else
                .Append(Space(6))
            End If
            If CType(frmReport.FAI730.qtxtSet10, TextBox).Text <> "" Then
                .Append(GetFixedLengthString(ReturnID(CType(frmReport.FAI730.qtxtSet10, TextBox).Text), 6, " ", True))
            Else
                .Append(Space(6))
            End If

            ' Format with MMddyy gives two-digit month, day and year, six digits in all, matching
            ' the width passed to GetFixedLengthString; the string is built before the zero check
            ' and simply goes unused when the date is zero.
            tmpDate = Trim(GetFixedLengthString(Format(frmReport.FAI730.qdatInvDate.DateOnScreen.Date, _
                                                       "MMddyy"), 6, " ", True))
            ' A date that isZeroDate reports as zero is written as six spaces instead of its
            ' formatted digits, so the field is blank rather than holding the formatted zero
            ' value.
            If isZeroDate(frmReport.FAI730.qdatInvDate.DateOnScreen) Then
                .Append(Space(6))
            Else
                .Append(GetFixedLengthString(tmpDate, 6, " ", True))
            End If
            ' The change date and the disp date follow the same format-then-check steps, filling
            ' offsets 406 to 411 and 412 to 417 after the first date at 400 to 405.
            tmpDate = Trim(GetFixedLengthString(Format(frmReport.FAI730.qdatChangeDate.DateOnScreen.Date, _
                                                      "MMddyy"), 6, " ", True))
            If isZeroDate(frmReport.FAI730.qdatChangeDate.DateOnScreen) Then
                .Append(Space(6))
            Else
                .Append(GetFixedLengthString(tmpDate, 6, " ", True))
            End If
            tmpDate = Trim(GetFixedLengthString(Format(frmReport.FAI730.qdatDispDate.DateOnScreen.Date, _
                                                      "MMddyy"), 6, " ", True))
            If isZeroDate(frmReport.FAI730.qdatDispDate.DateOnScreen) Then
                .Append(Space(6))
            Else
                .Append(GetFixedLengthString(tmpDate, 6, " ", True))
            End If

        End With
        ' No length check or final padding happens here, so the returned length is whatever the
        ' appended pieces add up to.
        Return sb.ToString

    End Function
    ''' <summary>
    ''' Character codes 48 to 57 are the digits 0 to 9; any key outside that range is marked
    ''' handled, which keeps the text box from receiving it.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        'Process the key press, reject any non-numerics except for the
        'Backspace key.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        ' This check must follow the range test: backspace (code 8) is below 48, so the first test
        ' marks it handled, and resetting Handled to False here lets it through to delete
        ' characters.
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' LoadCategories runs once, when the control's Load event fires, so whatever it sets up is in
    ''' place before the user works with the screen.
    ''' </summary>
    Private Sub ucFAI730_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadCategories()
    End Sub
    ''' <summary>
    ''' Selecting all text on entry means the first keystroke replaces the field's content instead
    ''' of adding to it, which matters for the short fixed-width fields that GetData truncates or
    ''' pads.
    ''' </summary>
    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim TextBox As TELTANORTextBox

        ' Only TELTANORTextBox senders are selected; any other sender is ignored.
        TextBox = TryCast(sender, TELTANORTextBox)
        If TextBox IsNot Nothing Then
            TextBox.SelectAll()
        End If
    End Sub

End Class
