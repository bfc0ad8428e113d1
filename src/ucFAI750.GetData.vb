' Builds one fixed-width text record from the FAI750 report screen, and limits typed keys to
' digits. GetData reads the controls on the frmReport.FAI750 instance, not on this control, in a
' fixed order. It appends each value to a StringBuilder as a padded field, so each value's
' position in the returned string depends on the order and widths of the appends. The requested
' widths add up to 418 characters: a 30-character name, five category blocks of 42, ten site
' fields of 4, ten Disp and ten Set fields of 6, and three dates of 6. NumericKeyPressCheck has
' the shape of a KeyPress handler, and the Load handler calls LoadCategories.
Option Strict Off
Option Explicit On

Imports System.Text
Imports VB = Microsoft.VisualBasic
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

Partial Public Class ucFAI750
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Walks the screen left to right through the record layout. Adding, removing or reordering any
    ''' append shifts every later field, so any reader of this string must change with it. Text
    ''' fields go through GetFixedLengthString with a space filler and the same True flag
    ''' throughout. Blank slots are filled with Space so each field keeps its width even when empty.
    ''' </summary>
    Private Function GetData() As String
        ' 2000 is only the starting capacity, well above the 418 characters requested below.
        Dim builder As New StringBuilder(2000)
        Dim result As String

        With builder

            ' The record starts with the 30-character report name. Counting from one, the first
            ' category code therefore sits at positions 31 and 32.
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtReportName.Text, 30, " ", True))

            ' Only the first two characters of the combo text are kept, so an entry beginning "AB"
            ' writes "AB". With nothing selected, two spaces hold the slot. The same pattern opens
            ' each of the five category blocks, which start at positions 31, 73, 115, 157 and 199.
            If frmReport.FAI750.qcboCat1.Text <> "" Then
                .Append(VB.Left(frmReport.FAI750.qcboCat1.Text, 2))
            Else
                .Append(Space(2))
            End If

            ' Ten 4-character type fields follow each category code, making each block 2 + 10 × 4
            ' = 42 characters. Five blocks give 210, so the sites start after 30 + 210 = 240
            ' characters.
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType1_01.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType1_02.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType1_03.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType1_04.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType1_05.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType1_06.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType1_07.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType1_08.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType1_09.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType1_10.Text, 4, " ", True))

            If frmReport.FAI750.qcboCat2.Text <> "" Then
                .Append(VB.Left(frmReport.FAI750.qcboCat2.Text, 2))
            Else
                .Append(Space(2))
            End If

            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType2_01.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType2_02.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType2_03.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType2_04.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType2_05.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType2_06.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType2_07.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType2_08.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType2_09.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType2_10.Text, 4, " ", True))

            If frmReport.FAI750.qcboCat3.Text <> "" Then
                .Append(VB.Left(frmReport.FAI750.qcboCat3.Text, 2))
            Else
                .Append(Space(2))
            End If

            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType3_01.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType3_02.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType3_03.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType3_04.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType3_05.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType3_06.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType3_07.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType3_08.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType3_09.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType3_10.Text, 4, " ", True))

            If frmReport.FAI750.qcboCat4.Text <> "" Then
                .Append(VB.Left(frmReport.FAI750.qcboCat4.Text, 2))
            Else
                .Append(Space(2))
            End If

            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType4_01.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType4_02.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType4_03.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType4_04.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType4_05.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType4_06.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType4_07.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType4_08.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType4_09.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType4_10.Text, 4, " ", True))

            If frmReport.FAI750.qcboCat5.Text <> "" Then
                .Append(VB.Left(frmReport.FAI750.qcboCat5.Text, 2))
            Else
                .Append(Space(2))
            End If

            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType5_01.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType5_02.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType5_03.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType5_04.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType5_05.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType5_06.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType5_07.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType5_08.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType5_09.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtType5_10.Text, 4, " ", True))

            ' Ten 4-character site fields, 40 characters in all, fill positions 241 to 280.
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtSite01.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtSite02.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtSite03.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtSite04.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtSite05.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtSite06.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtSite07.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtSite08.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtSite09.Text, 4, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtSite10.Text, 4, " ", True))

            ' The Disp fields are wider, at 6 characters each and 60 in all, so they fill
            ' positions 281 to 340.
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtDisp01.Text, 6, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtDisp02.Text, 6, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtDisp03.Text, 6, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtDisp04.Text, 6, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtDisp05.Text, 6, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtDisp06.Text, 6, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtDisp07.Text, 6, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtDisp08.Text, 6, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtDisp09.Text, 6, " ", True))
            .Append(GetFixedLengthString(frmReport.FAI750.qtxtDisp10.Text, 6, " ", True))

            'Set.
            If frmReport.FAI750.qtxtSet01.Text <> "" Then
                ' Non-empty Set text is passed through ReturnID, and the value it returns is
                ' padded to 6. ReturnID is called only when the box has text; an empty box writes
                ' six spaces instead. The ten Set fields fill positions 341 to 400.
                .Append(GetFixedLengthString(ReturnID(frmReport.FAI750.qtxtSet01.Text), 6, " ", True))
            Else
                .Append(Space(6))
            End If

            If frmReport.FAI750.qtxtSet02.Text <> "" Then
                .Append(GetFixedLengthString(ReturnID(frmReport.FAI750.qtxtSet02.Text), 6, " ", True))
            Else
                .Append(Space(6))
            End If

            If frmReport.FAI750.qtxtSet03.Text <> "" Then
                .Append(GetFixedLengthString(ReturnID(frmReport.FAI750.qtxtSet03.Text), 6, " ", True))
            Else
                .Append(Space(6))
            End If

            If frmReport.FAI750.qtxtSet04.Text <> "" Then
                .Append(GetFixedLengthString(ReturnID(frmReport.FAI750.qtxtSet04.Text), 6, " ", True))
            Else
                .Append(Space(6))
            End If

            If frmReport.FAI750.qtxtSet05.Text <> "" Then
                .Append(GetFixedLengthString(ReturnID(frmReport.FAI750.qtxtSet05.Text), 6, " ", True))
            Else
                .Append(Space(6))
            End If

            If frmReport.FAI750.qtxtSet06.Text <> "" Then
                .Append(GetFixedLengthString(ReturnID(frmReport.FAI750.qtxtSet06.Text), 6, " ", True))
            Else
                .Append(Space(6))
            End If

            If frmReport.FAI750.qtxtSet07.Text <> "" Then
                .Append(GetFixedLengthString(ReturnID(frmReport.FAI750.qtxtSet07.Text), 6, " ", True))
            Else
                .Append(Space(6))
            End If

            If frmReport.FAI750.qtxtSet08.Text <> "" Then
                .Append(GetFixedLengthString(ReturnID(frmReport.FAI750.qtxtSet08.Text), 6, " ", True))
            Else
                .Append(Space(6))
            End If

            If frmReport.FAI750.qtxtSet09.Text <> "" Then
                .Append(GetFixedLengthString(ReturnID(frmReport.FAI750.qtxtSet09.Text), 6, " ", True))
            Else
                .Append(Space(6))
            End If

            If frmReport.FAI750.qtxtSet10.Text <> "" Then
                .Append(GetFixedLengthString(ReturnID(frmReport.FAI750.qtxtSet10.Text), 6, " ", True))
            Else
                .Append(Space(6))
            End If

            'Date.
            result = Trim(GetFixedLengthString(Format(frmReport.FAI750.qdatInvDate.DateOnScreen.Date, "MMddyy"), 6, " ", True))
            ' Each date is first formatted as a two-digit month, day and year (MMddyy, six
            ' characters). That text is written only when modGlobal.isZeroDate returns False for
            ' DateOnScreen; otherwise six spaces keep the slot. The three dates together fill
            ' positions 401 to 418.
            If modGlobal.isZeroDate(frmReport.FAI750.qdatInvDate.DateOnScreen) Then
                .Append(Space(6))
            Else
                .Append(GetFixedLengthString(result, 6, " ", True))
            End If

            ' The change date follows the same rule: its formatted text is kept only when
            ' isZeroDate returns False.
            result = Trim(GetFixedLengthString(Format(frmReport.FAI750.qdatChangeDate.DateOnScreen.Date, "MMddyy"), 6, " ", True))
            If modGlobal.isZeroDate(frmReport.FAI750.qdatChangeDate.DateOnScreen) Then
                .Append(Space(6))
            Else
                .Append(GetFixedLengthString(result, 6, " ", True))
            End If

            result = Trim(GetFixedLengthString(Format(frmReport.FAI750.qdatDispDate.DateOnScreen.Date, "MMddyy"), 6, " ", True))
            If modGlobal.isZeroDate(frmReport.FAI750.qdatDispDate.DateOnScreen) Then
                .Append(Space(6))
            Else
                .Append(GetFixedLengthString(result, 6, " ", True))
            End If

        End With

        ' The string is returned as built, with no separator or line ending added after the last
        ' date.
        Return builder.ToString

    End Function

    ''' <summary>
    ''' Rejects any key whose character code is outside 48 to 57, the ASCII digits 0 to 9, by
    ''' setting e.Handled so the control ignores the key.
    ''' </summary>
    Private Sub NumericKeyPressCheck(sender As Object, e As KeyPressEventArgs)
        If (Asc(e.KeyChar) < 48) Or (Asc(e.KeyChar) > 57) Then
            e.Handled = True
        End If

        ' This runs after the digit test, so Backspace (code 8), which the range check has just
        ' rejected, is let through again. Swapping these two statements would block Backspace.
        ' Other control keys outside 48 to 57 stay suppressed.
        If (Asc(e.KeyChar) = 8) Then e.Handled = False
    End Sub

    ''' <summary>
    ''' LoadCategories runs each time the control's Load event fires, before the control is first
    ''' shown.
    ''' </summary>
    Private Sub ucFAI750_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        LoadCategories()

    End Sub
End Class
