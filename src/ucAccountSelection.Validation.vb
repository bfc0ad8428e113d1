' Checks the field and range rows on the account selection control before they are used, and
' routes nine lookup buttons to one shared lookup routine. ValidateRanges walks rows 1 to 12 in a
' fixed order. At the first row that breaks a rule, it shows a message through
' frmReport.DisplayMsg, tries to move focus to the text box at fault and returns False, so later
' rows are not examined. When every row passes or is skipped, it returns True. Each lookup handler
' writes its row's two-digit number into the shared LookupNumber field and only then calls
' LaunchAccountLookup, so that field already holds the row number when the call begins.
Imports QSSNETBase
Imports qssnetcontrols
Imports QSSNETShared

Partial Public Class ucAccountSelection
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Returns True only when each of the twelve rows meets one of three conditions: it has no
    ''' field chosen, both of its range boxes are empty, or both boxes are filled and From does not
    ''' sort after To. The twelve checks are copies of one block that differ only in the numeric
    ''' suffix of the controls they read. A rule change therefore has to be made in all twelve
    ''' blocks to keep the rows consistent. Range values are compared as strings, not as numbers or
    ''' dates, whatever field the row names.
    ''' </summary>
    Friend Function ValidateRanges() As Boolean

        'check if field selected and if there is range defined for range 1
        If cboFieldName1.Text <> "" Then
            ' This row is checked only when cboFieldName1 has text; with no field chosen, anything
            ' typed in its range boxes is ignored. The & operator binds tighter than <>, so the
            ' test asks whether the two boxes joined together are non-empty, meaning at least one
            ' of them holds text. For example, From "100" and To "" join to "100", which enters
            ' the block and then fails the To check below. If both boxes are empty, the row is
            ' skipped and counts as passing.
            If (txtRangeFrom01.Text & txtRangeTo01.Text <> "") Then
                ' This is reached only when the To box has text, because at least one box was
                ' non-empty; a To value without a From value is rejected here.
                If txtRangeFrom01.Text = "" Then
                    ' The same message text is used for every row, so the focus move below is what
                    ' shows the user which row is incomplete.
                    frmReport.DisplayMsg("Range From value is required for each specified range.")
                    ' The message is shown before focus moves. Because the Try swallows any Focus
                    ' failure, the method still reaches Return False whether or not the box could
                    ' take focus.
                    Try
                        txtRangeFrom01.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    ' Returning here stops at the first problem, so the user sees one message per
                    ' call even when several rows are incomplete.
                    Return False
                End If
                ' By this point the From box has text, so this check catches a From value entered
                ' without a To value.
                If txtRangeTo01.Text = "" Then
                    frmReport.DisplayMsg("Range To value is required for each specified range.")
                    Try
                        txtRangeTo01.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
                ' Both boxes are non-empty at this point. The comparison is on text, character by
                ' character, so From "9" with To "10" is rejected because "9" sorts after "1",
                ' while From "09" with To "10" passes. Equal values are not rejected, because only
                ' a strictly greater From fails.
                If txtRangeFrom01.Text > txtRangeTo01.Text Then
                    frmReport.DisplayMsg("Range To value must be greater than Range From value.")
                    Try
                        ' When the order is wrong, focus goes to the From box rather than the To
                        ' box.
                        txtRangeFrom01.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    ' After this point the row is fully accepted and control falls through to the
                    ' next row's check.
                    Return False
                End If
            End If
        End If

        ' Row 2 repeats row 1's three checks against its own controls. It is reached only if row 1
        ' was skipped or passed.
        If cboFieldName2.Text <> "" Then
            If (txtRangeFrom02.Text & txtRangeTo02.Text <> "") Then
                If txtRangeFrom02.Text = "" Then
                    frmReport.DisplayMsg("Range From value is required for each specified range.")
                    Try
                        txtRangeFrom02.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
                If txtRangeTo02.Text = "" Then
                    frmReport.DisplayMsg("Range To value is required for each specified range.")
                    Try
                        txtRangeTo02.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
                ' As in row 1, the text comparison means values of different lengths can sort
                ' differently from their numeric order.
                If txtRangeFrom02.Text > txtRangeTo02.Text Then
                    frmReport.DisplayMsg("Range To value must be greater than Range From value.")
                    Try
                        txtRangeFrom02.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
            End If
        End If

        ' Row 3 uses the same checks; a failure here means rows 1 and 2 were already accepted or
        ' skipped.
        If cboFieldName3.Text <> "" Then
            If (txtRangeFrom03.Text & txtRangeTo03.Text <> "") Then
                If txtRangeFrom03.Text = "" Then
                    frmReport.DisplayMsg("Range From value is required for each specified range.")
                    Try
                        txtRangeFrom03.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
                If txtRangeTo03.Text = "" Then
                    frmReport.DisplayMsg("Range To value is required for each specified range.")
                    Try
                        txtRangeTo03.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
                If txtRangeFrom03.Text > txtRangeTo03.Text Then
                    frmReport.DisplayMsg("Range To value must be greater than Range From value.")
                    Try
                        txtRangeFrom03.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
            End If
        End If

        ' Row 4 uses the same checks; its range boxes are ignored entirely while cboFieldName4 is
        ' blank.
        If cboFieldName4.Text <> "" Then
            If (txtRangeFrom04.Text & txtRangeTo04.Text <> "") Then
                If txtRangeFrom04.Text = "" Then
                    frmReport.DisplayMsg("Range From value is required for each specified range.")
                    Try
                        txtRangeFrom04.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
                If txtRangeTo04.Text = "" Then
                    frmReport.DisplayMsg("Range To value is required for each specified range.")
                    Try
                        txtRangeTo04.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
                If txtRangeFrom04.Text > txtRangeTo04.Text Then
                    frmReport.DisplayMsg("Range To value must be greater than Range From value.")
                    Try
                        txtRangeFrom04.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
            End If
        End If

        ' Row 5 uses the same checks, with the same rule that both range boxes empty counts as
        ' passing.
        If cboFieldName5.Text <> "" Then
            If (txtRangeFrom05.Text & txtRangeTo05.Text <> "") Then
                If txtRangeFrom05.Text = "" Then
                    frmReport.DisplayMsg("Range From value is required for each specified range.")
                    Try
                        txtRangeFrom05.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
                If txtRangeTo05.Text = "" Then
                    frmReport.DisplayMsg("Range To value is required for each specified range.")
                    Try
                        txtRangeTo05.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
                If txtRangeFrom05.Text > txtRangeTo05.Text Then
                    frmReport.DisplayMsg("Range To value must be greater than Range From value.")
                    Try
                        txtRangeFrom05.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
            End If
        End If

        ' Row 6 uses the same checks; a From value without a To value, or the reverse, is rejected
        ' with focus on the empty box.
        If cboFieldName6.Text <> "" Then
            If (txtRangeFrom06.Text & txtRangeTo06.Text <> "") Then
                If txtRangeFrom06.Text = "" Then
                    frmReport.DisplayMsg("Range From value is required for each specified range.")
                    Try
                        txtRangeFrom06.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
                If txtRangeTo06.Text = "" Then
                    frmReport.DisplayMsg("Range To value is required for each specified range.")
                    Try
                        txtRangeTo06.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
                If txtRangeFrom06.Text > txtRangeTo06.Text Then
                    frmReport.DisplayMsg("Range To value must be greater than Range From value.")
                    Try
                        txtRangeFrom06.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
            End If
        End If

        ' Row 7 uses the same checks against the 07 controls.
        If cboFieldName7.Text <> "" Then
            If (txtRangeFrom07.Text & txtRangeTo07.Text <> "") Then
                If txtRangeFrom07.Text = "" Then
                    frmReport.DisplayMsg("Range From value is required for each specified range.")
                    Try
                        txtRangeFrom07.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
                If txtRangeTo07.Text = "" Then
                    frmReport.DisplayMsg("Range To value is required for each specified range.")
                    Try
                        txtRangeTo07.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
                If txtRangeFrom07.Text > txtRangeTo07.Text Then
                    frmReport.DisplayMsg("Range To value must be greater than Range From value.")
                    Try
                        txtRangeFrom07.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
            End If
        End If

        ' Row 8 uses the same checks against the 08 controls.
        If cboFieldName8.Text <> "" Then
            If (txtRangeFrom08.Text & txtRangeTo08.Text <> "") Then
                If txtRangeFrom08.Text = "" Then
                    frmReport.DisplayMsg("Range From value is required for each specified range.")
                    Try
                        txtRangeFrom08.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
                If txtRangeTo08.Text = "" Then
                    frmReport.DisplayMsg("Range To value is required for each specified range.")
                    Try
                        txtRangeTo08.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
                If txtRangeFrom08.Text > txtRangeTo08.Text Then
                    frmReport.DisplayMsg("Range To value must be greater than Range From value.")
                    Try
                        txtRangeFrom08.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
            End If
        End If

        ' Row 9 uses the same checks against the 09 controls.
        If cboFieldName9.Text <> "" Then
            If (txtRangeFrom09.Text & txtRangeTo09.Text <> "") Then
                If txtRangeFrom09.Text = "" Then
                    frmReport.DisplayMsg("Range From value is required for each specified range.")
                    Try
                        txtRangeFrom09.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
                If txtRangeTo09.Text = "" Then
                    frmReport.DisplayMsg("Range To value is required for each specified range.")
                    Try
                        txtRangeTo09.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
                If txtRangeFrom09.Text > txtRangeTo09.Text Then
                    frmReport.DisplayMsg("Range To value must be greater than Range From value.")
                    Try
                        txtRangeFrom09.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
            End If
        End If

        ' Row 10 uses the same checks; from here the control suffix is two digits without a
        ' leading zero.
        If cboFieldName10.Text <> "" Then
            If (txtRangeFrom10.Text & txtRangeTo10.Text <> "") Then
                If txtRangeFrom10.Text = "" Then
                    frmReport.DisplayMsg("Range From value is required for each specified range.")
                    Try
                        txtRangeFrom10.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
                If txtRangeTo10.Text = "" Then
                    frmReport.DisplayMsg("Range To value is required for each specified range.")
                    Try
                        txtRangeTo10.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
                If txtRangeFrom10.Text > txtRangeTo10.Text Then
                    frmReport.DisplayMsg("Range To value must be greater than Range From value.")
                    Try
                        txtRangeFrom10.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
            End If
        End If

        ' Row 11 uses the same checks against the 11 controls.
        If cboFieldName11.Text <> "" Then
            If (txtRangeFrom11.Text & txtRangeTo11.Text <> "") Then
                If txtRangeFrom11.Text = "" Then
                    frmReport.DisplayMsg("Range From value is required for each specified range.")
                    Try
                        txtRangeFrom11.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
                If txtRangeTo11.Text = "" Then
                    frmReport.DisplayMsg("Range To value is required for each specified range.")
                    Try
                        txtRangeTo11.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
                If txtRangeFrom11.Text > txtRangeTo11.Text Then
                    frmReport.DisplayMsg("Range To value must be greater than Range From value.")
                    Try
                        txtRangeFrom11.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
            End If
        End If

        ' Row 12 is the last row checked, and nothing beyond it is examined.
        If cboFieldName12.Text <> "" Then
            If (txtRangeFrom12.Text & txtRangeTo12.Text <> "") Then
                If txtRangeFrom12.Text = "" Then
                    frmReport.DisplayMsg("Range From value is required for each specified range.")
                    Try
                        txtRangeFrom12.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
                If txtRangeTo12.Text = "" Then
                    frmReport.DisplayMsg("Range To value is required for each specified range.")
                    Try
                        txtRangeTo12.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
                If txtRangeFrom12.Text > txtRangeTo12.Text Then
                    frmReport.DisplayMsg("Range To value must be greater than Range From value.")
                    Try
                        txtRangeFrom12.Focus()
                    Catch ex As Exception
                        'ignore any error when setting focus
                    End Try
                    Return False
                End If
            End If
        End If

        ' This is reached when every row was skipped or passed, including when no field is chosen
        ' in any row, so an entirely blank selection returns True.
        Return True

    End Function

    ''' <summary>
    ''' Sets the row number before launching the lookup. If the two lines were swapped, LookupNumber
    ''' would still hold whichever row was set last when LaunchAccountLookup runs.
    ''' </summary>
    Private Sub btnLookup01_Click(sender As Object, e As EventArgs) Handles btnLookup01.Click
        ' The number is stored as two-character text with a leading zero, in the same form as the
        ' suffix on this row's controls, such as txtRangeFrom01.
        LookupNumber = "01"
        ' This takes no arguments, so LookupNumber is the only row information this handler passes
        ' along.
        LaunchAccountLookup()

    End Sub

    ''' <summary>
    ''' Row 2 follows the same pattern: LookupNumber is set to "02" first, then the lookup is
    ''' launched.
    ''' </summary>
    Private Sub btnLookup02_Click(sender As Object, e As EventArgs) Handles btnLookup02.Click
        LookupNumber = "02"
        LaunchAccountLookup()

    End Sub

    ''' <summary>
    ''' Row 3 follows the same pattern, with "03" written before the call.
    ''' </summary>
    Private Sub btnLookup03_Click(sender As Object, e As EventArgs) Handles btnLookup03.Click
        LookupNumber = "03"
        LaunchAccountLookup()

    End Sub

    ''' <summary>
    ''' Row 4 follows the same pattern, with "04" written before the call.
    ''' </summary>
    Private Sub btnLookup04_Click(sender As Object, e As EventArgs) Handles btnLookup04.Click
        LookupNumber = "04"
        LaunchAccountLookup()

    End Sub

    ''' <summary>
    ''' Row 5 follows the same pattern, with "05" written before the call.
    ''' </summary>
    Private Sub btnLookup05_Click(sender As Object, e As EventArgs) Handles btnLookup05.Click
        LookupNumber = "05"
        LaunchAccountLookup()

    End Sub

    ''' <summary>
    ''' Row 6 follows the same pattern, with "06" written before the call.
    ''' </summary>
    Private Sub btnLookup06_Click(sender As Object, e As EventArgs) Handles btnLookup06.Click
        LookupNumber = "06"
        LaunchAccountLookup()

    End Sub


    ''' <summary>
    ''' Row 7 follows the same pattern, with "07" written before the call.
    ''' </summary>
    Private Sub btnLookup07_Click(sender As Object, e As EventArgs) Handles btnLookup07.Click
        LookupNumber = "07"
        LaunchAccountLookup()

    End Sub

    ''' <summary>
    ''' Row 8 follows the same pattern, with "08" written before the call.
    ''' </summary>
    Private Sub btnLookup08_Click(sender As Object, e As EventArgs) Handles btnLookup08.Click
        LookupNumber = "08"
        LaunchAccountLookup()

    End Sub

    ''' <summary>
    ''' Row 9 follows the same pattern, with "09" written before the call; it is the last lookup
    ''' handler in this file.
    ''' </summary>
    Private Sub btnLookup09_Click(sender As Object, e As EventArgs) Handles btnLookup09.Click
        LookupNumber = "09"
        LaunchAccountLookup()

    End Sub

End Class
