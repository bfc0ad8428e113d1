' Fills twelve field-name drop-downs from the field master table and links the first eight of them
' to their paired From/To range text boxes. LoadRangeDropDowns binds cboFieldName1 to
' _dtM_Field_Master itself and binds cboFieldName2 through cboFieldName12 each to its own copy of
' that table, sorting by Description when _DoSort is set. When the selection in combos 1 to 8
' changes, the matching handler passes the first two characters of the combo text to GetFieldSize.
' It then limits both range boxes to that length, or clears and locks them when no field is
' chosen. SetupAcct shapes an account combo from CurrentDistRecord, and NumericKeyPressCheck
' limits key presses to digits and backspace.
Option Explicit On
Option Strict On

Imports TELTANORSystem.Utilities.Data
Imports TELTANORSystem.GUI
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.App

Partial Public Class ucAccountSelection
    Inherits UserControl

    ''' <summary>
    ''' Binds all twelve combos in order, 1 to 12, and gives each the same value and display
    ''' columns: FieldMnemonic is the value and Description is the text shown. Combo 1 uses the
    ''' master table directly. Every other combo gets a separate Copy, so each one has its own
    ''' DataTable object and view instead of sharing the master's. Each sort attempt and each
    ''' initial selection is wrapped in a Try that ignores failures, so this method does not raise
    ''' errors from those steps.
    ''' </summary>
    Friend Sub LoadRangeDropDowns()

        Dim strSortBy As String = ""
        Dim strDirection As String = ""
        Dim strTemplate As String = ""
        ' The formatted sort string is "Description", then two spaces, then "ASC", because
        ' strDirection begins with a space and the template adds another. The same three values
        ' are assigned again before each later combo.
        strSortBy = "Description"
        strDirection = " ASC"
        strTemplate = "{0} {1}"

        ' When _DoSort is False, no Sort is set, and every combo lists rows in the order of its
        ' table's default view.
        If _DoSort Then
            Try
                ' This sorts the master table's own DefaultView, which is the view cboFieldName1
                ' is bound to. Each copy made below is sorted separately on its own DefaultView.
                _dtM_Field_Master.DefaultView.Sort = String.Format(strTemplate, strSortBy, strDirection)
            Catch ex As Exception
            End Try
        End If

        With cboFieldName1
            .Clear()
            ' Only the first combo adds a blank entry before its DataSource is set. The other
            ' eleven combos are bound without this call.
            .AddItem("", "")
            .DataSource = _dtM_Field_Master
            .ValueMember = "FieldMnemonic"
            .DisplayMember = "Description"
            Try
                ' Moving to the first row may fail, for example when the table has no rows; the
                ' failure is ignored. If the control raises SelectedIndexChanged here, the
                ' matching handler below sizes the range boxes from that first row.
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        Dim dtFromDropDown01 As DataTable
        ' The copy is taken after the master's sort was applied. Its own view is still sorted
        ' explicitly in the next block.
        dtFromDropDown01 = _dtM_Field_Master.Copy()

        strSortBy = "Description"
        strDirection = " ASC"
        strTemplate = "{0} {1}"
        If _DoSort Then
            Try
                dtFromDropDown01.DefaultView.Sort = String.Format(strTemplate, strSortBy, strDirection)
            Catch ex As Exception
            End Try
        End If

        With cboFieldName2
            .Clear()
            ' From here on, each combo is cleared, bound to its own copy, and then given the same
            ' column mapping as cboFieldName1.
            .DataSource = dtFromDropDown01
            .ValueMember = "FieldMnemonic"
            .DisplayMember = "Description"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        Dim dtFromDropDown02 As DataTable
        dtFromDropDown02 = _dtM_Field_Master.Copy()

        strSortBy = "Description"
        strDirection = " ASC"
        strTemplate = "{0} {1}"
        If _DoSort Then
            Try
                dtFromDropDown02.DefaultView.Sort = String.Format(strTemplate, strSortBy, strDirection)
            Catch ex As Exception
            End Try
        End If

        With cboFieldName3
            .Clear()
            .DataSource = dtFromDropDown02
            .ValueMember = "FieldMnemonic"
            .DisplayMember = "Description"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        Dim dtFromDropDown03 As DataTable
        dtFromDropDown03 = _dtM_Field_Master.Copy()

        strSortBy = "Description"
        strDirection = " ASC"
        strTemplate = "{0} {1}"
        If _DoSort Then
            Try
                dtFromDropDown03.DefaultView.Sort = String.Format(strTemplate, strSortBy, strDirection)
            Catch ex As Exception
            End Try
        End If

        With cboFieldName4
            .Clear()
            .DataSource = dtFromDropDown03
            .ValueMember = "FieldMnemonic"
            .DisplayMember = "Description"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        Dim dtFromDropDown04 As DataTable
        dtFromDropDown04 = _dtM_Field_Master.Copy()
        strSortBy = "Description"
        strDirection = " ASC"
        strTemplate = "{0} {1}"
        If _DoSort Then
            Try
                dtFromDropDown04.DefaultView.Sort = String.Format(strTemplate, strSortBy, strDirection)
            Catch ex As Exception
            End Try
        End If


        ' Same pattern as above; cboFieldName5 is bound to the fourth copy. The suffix number of
        ' each copy is always one less than its combo's number.
        With cboFieldName5
            .Clear()
            .DataSource = dtFromDropDown04
            .ValueMember = "FieldMnemonic"
            .DisplayMember = "Description"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        Dim dtFromDropDown05 As DataTable
        dtFromDropDown05 = _dtM_Field_Master.Copy()

        strSortBy = "Description"
        strDirection = " ASC"
        strTemplate = "{0} {1}"
        If _DoSort Then
            Try
                dtFromDropDown05.DefaultView.Sort = String.Format(strTemplate, strSortBy, strDirection)
            Catch ex As Exception
            End Try
        End If

        With cboFieldName6
            .Clear()
            .DataSource = dtFromDropDown05
            .ValueMember = "FieldMnemonic"
            .DisplayMember = "Description"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        Dim dtFromDropDown06 As DataTable
        dtFromDropDown06 = _dtM_Field_Master.Copy()
        strSortBy = "Description"
        strDirection = " ASC"
        strTemplate = "{0} {1}"
        If _DoSort Then
            Try
                dtFromDropDown06.DefaultView.Sort = String.Format(strTemplate, strSortBy, strDirection)
            Catch ex As Exception
            End Try
        End If
        With cboFieldName7
            .Clear()
            .DataSource = dtFromDropDown06
            .ValueMember = "FieldMnemonic"
            .DisplayMember = "Description"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        Dim dtFromDropDown07 As DataTable
        dtFromDropDown07 = _dtM_Field_Master.Copy()
        strSortBy = "Description"
        strDirection = " ASC"
        strTemplate = "{0} {1}"
        If _DoSort Then
            Try
                dtFromDropDown07.DefaultView.Sort = String.Format(strTemplate, strSortBy, strDirection)
            Catch ex As Exception
            End Try
        End If

        With cboFieldName8
            .Clear()
            .DataSource = dtFromDropDown07
            .ValueMember = "FieldMnemonic"
            .DisplayMember = "Description"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        Dim dtFromDropDown08 As DataTable
        dtFromDropDown08 = _dtM_Field_Master.Copy()
        strSortBy = "Description"
        strDirection = " ASC"
        strTemplate = "{0} {1}"
        If _DoSort Then
            Try
                dtFromDropDown08.DefaultView.Sort = String.Format(strTemplate, strSortBy, strDirection)
            Catch ex As Exception
            End Try
        End If

        With cboFieldName9
            .Clear()
            .DataSource = dtFromDropDown08
            .ValueMember = "FieldMnemonic"
            .DisplayMember = "Description"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        Dim dtFromDropDown09 As DataTable
        dtFromDropDown09 = _dtM_Field_Master.Copy()
        strSortBy = "Description"
        strDirection = " ASC"
        strTemplate = "{0} {1}"
        If _DoSort Then
            Try
                dtFromDropDown09.DefaultView.Sort = String.Format(strTemplate, strSortBy, strDirection)
            Catch ex As Exception
            End Try
        End If

        ' Combos 9 to 12 are bound the same way, but no SelectedIndexChanged handler for them
        ' appears in this file.
        With cboFieldName10
            .Clear()
            .DataSource = dtFromDropDown09
            .ValueMember = "FieldMnemonic"
            .DisplayMember = "Description"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        Dim dtFromDropDown10 As DataTable
        dtFromDropDown10 = _dtM_Field_Master.Copy()
        strSortBy = "Description"
        strDirection = " ASC"
        strTemplate = "{0} {1}"
        If _DoSort Then
            Try
                dtFromDropDown10.DefaultView.Sort = String.Format(strTemplate, strSortBy, strDirection)
            Catch ex As Exception
            End Try
        End If

        With cboFieldName11
            .Clear()
            .DataSource = dtFromDropDown10
            .ValueMember = "FieldMnemonic"
            .DisplayMember = "Description"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        Dim dtFromDropDown11 As DataTable
        dtFromDropDown11 = _dtM_Field_Master.Copy()
        strSortBy = "Description"
        strDirection = " ASC"
        strTemplate = "{0} {1}"
        If _DoSort Then
            Try
                dtFromDropDown11.DefaultView.Sort = String.Format(strTemplate, strSortBy, strDirection)
            Catch ex As Exception
            End Try
        End If
        ' This is the last combo. It is bound to the eleventh copy, so the method makes eleven
        ' copies of the master table in total.
        With cboFieldName12
            .Clear()
            .DataSource = dtFromDropDown11
            .ValueMember = "FieldMnemonic"
            .DisplayMember = "Description"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

    End Sub

    ''' <summary>
    ''' Sets the question-mark and lookup flags, clears the old account info, and copies the field
    ''' layout from CurrentDistRecord. It then fills every position with '?' and calls Setup last,
    ''' after all field properties are set. When booTopCombo is True, the account title is also
    ''' applied, both to the combo and to its associated label.
    ''' </summary>
    Private Sub SetupAcct(theCombo As TELTANORAccountClass, booTopCombo As Boolean)
        Dim I As Integer

        theCombo.AllowQuestionMark = True
        theCombo.AllowLookUp = False
        theCombo.AllowDropList = False

        ' Clearing first means no field values from an earlier account layout remain before the
        ' new layout is applied.
        theCombo.ClearAcctInfo()

        If booTopCombo Then
            theCombo.AcctTitle = CurrentDistRecord.AcctTitle
            ' This cast works only if the object passed in is a TELTANORComboBox at run time.
            CType(theCombo, TELTANORComboBox).AssociateLabelText = CurrentDistRecord.AcctTitle
        End If

        theCombo.FldCount = CurrentDistRecord.AcNoFields
        ' The loop runs from 0 to AcNoFields inclusive, so AcNoFields = 3 fills indices 0, 1, 2
        ' and 3. The record's field arrays must therefore hold at least AcNoFields + 1 entries.
        With theCombo
            .FldCount = CurrentDistRecord.AcNoFields
            For I = 0 To CurrentDistRecord.AcNoFields
                .FldLen(I) = CurrentDistRecord.AcFieldLen(I)
                ' CChar keeps only the first character of the delimiter string.
                .FldDelimiter(I) = CChar(CurrentDistRecord.AcFieldDelim(I))
                .FldDefaultFillChar(I) = "?"c
                ' The test ignores case, so a type of "a" or "A" marks the field as non-numeric.
                ' Any other value, including a blank, makes the field numeric.
                If UCase(CurrentDistRecord.AcFieldType(I)) = "A" Then
                    .FldNumeric(I) = False
                Else
                    .FldNumeric(I) = True
                End If
            Next I

        End With
        Dim strTemp As String
        strTemp = ""
        ' Builds a preset of AcctclassLen question marks; for example, a length of 6 gives
        ' "??????". This matches the '?' fill character set above and is allowed because
        ' AllowQuestionMark is True.
        strTemp = strTemp.PadRight(CurrentDistRecord.AcctclassLen, "?"c)
        theCombo.FldPresetAllFields = strTemp
        theCombo.Setup()

    End Sub

    ''' <summary>
    ''' Blocks any character whose code is outside 48 to 57, the digits '0' to '9'. The second test
    ''' then unblocks backspace (code 8). The order matters: backspace is first marked handled and
    ''' only then re-enabled. Other control characters, such as Enter (13) or a paste shortcut, stay
    ''' blocked. For example, 'A' (65) is rejected and '7' (55) is accepted.
    ''' </summary>
    Private Sub NumericKeyPressCheck(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57) Then
            e.Handled = True
        End If

        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If

    End Sub

    ''' <summary>
    ''' Trims the combo text, so text made only of spaces counts as no selection. The handlers for
    ''' combos 2 to 8 compare the untrimmed Text instead.
    ''' </summary>
    Private Sub cboFieldName1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboFieldName1.SelectedIndexChanged
        Dim intFieldLength As Integer

        If cboFieldName1.Text.Trim <> "" Then
            ' Only the first two characters of the displayed text are used as the key for
            ' GetFieldSize. For text "AB Branch" the key is "AB"; text shorter than two characters
            ' is passed whole. A negative size would make Left raise an error.
            intFieldLength = GetFieldSize(Microsoft.VisualBasic.Left(cboFieldName1.Text, 2))
            txtRangeFrom01.Editable = True
            txtRangeTo01.Editable = True
            ' Both boxes get the same limit, so the From and To values of the range always have
            ' the same maximum length.
            txtRangeFrom01.MaxLength = intFieldLength
            txtRangeTo01.MaxLength = intFieldLength
            ' Setting MaxLength does not by itself trim text already entered, so existing values
            ' are cut to the new length. With a size of 4, "123456" becomes "1234". A size of 0
            ' empties the box.
            If txtRangeFrom01.Text <> "" Then
                txtRangeFrom01.Text = Microsoft.VisualBasic.Left(txtRangeFrom01.Text, intFieldLength)
            End If
            If txtRangeTo01.Text <> "" Then
                txtRangeTo01.Text = Microsoft.VisualBasic.Left(txtRangeTo01.Text, intFieldLength)
            End If
        Else
            '[A067] If no field is select, then clear ranges and disconnect it for input
            txtRangeFrom01.Text = ""
            ' Text is cleared before the boxes are made read-only, so a range for a field that is
            ' no longer selected cannot stay behind.
            txtRangeTo01.Text = ""
            txtRangeFrom01.Editable = False
            txtRangeTo01.Editable = False
        End If

    End Sub

    ''' <summary>
    ''' Pairs cboFieldName2 with txtRangeFrom02 and txtRangeTo02. Apart from the untrimmed test, the
    ''' flow is the same as the first handler: look up the size, enable both boxes, cap them, then
    ''' truncate existing text.
    ''' </summary>
    Private Sub cboFieldName2_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboFieldName2.SelectedIndexChanged
        Dim intFieldLength As Integer

        If cboFieldName2.Text <> "" Then
            intFieldLength = GetFieldSize(Microsoft.VisualBasic.Left(cboFieldName2.Text, 2))
            txtRangeFrom02.Editable = True
            txtRangeTo02.Editable = True
            txtRangeFrom02.MaxLength = intFieldLength
            txtRangeTo02.MaxLength = intFieldLength
            If txtRangeFrom02.Text <> "" Then
                txtRangeFrom02.Text = Microsoft.VisualBasic.Left(txtRangeFrom02.Text, intFieldLength)
            End If
            If txtRangeTo02.Text <> "" Then
                txtRangeTo02.Text = Microsoft.VisualBasic.Left(txtRangeTo02.Text, intFieldLength)
            End If
        Else
            '[A067] If no field is select, then clear ranges and disconnect it for input
            txtRangeFrom02.Text = ""
            txtRangeTo02.Text = ""
            txtRangeFrom02.Editable = False
            txtRangeTo02.Editable = False
        End If
    End Sub

    ''' <summary>
    ''' Drives txtRangeFrom03 and txtRangeTo03 from the first two characters of cboFieldName3's
    ''' text, the same way as the second handler.
    ''' </summary>
    Private Sub cboFieldName3_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboFieldName3.SelectedIndexChanged
        Dim intFieldLength As Integer

        If cboFieldName3.Text <> "" Then
            intFieldLength = GetFieldSize(Microsoft.VisualBasic.Left(cboFieldName3.Text, 2))
            txtRangeFrom03.Editable = True
            txtRangeTo03.Editable = True
            txtRangeFrom03.MaxLength = intFieldLength
            txtRangeTo03.MaxLength = intFieldLength
            If txtRangeFrom03.Text <> "" Then
                txtRangeFrom03.Text = Microsoft.VisualBasic.Left(txtRangeFrom03.Text, intFieldLength)
            End If
            If txtRangeTo03.Text <> "" Then
                txtRangeTo03.Text = Microsoft.VisualBasic.Left(txtRangeTo03.Text, intFieldLength)
            End If
        Else
            '[A067] If no field is select, then clear ranges and disconnect it for input
            txtRangeFrom03.Text = ""
            txtRangeTo03.Text = ""
            txtRangeFrom03.Editable = False
            txtRangeTo03.Editable = False
        End If
    End Sub

    ''' <summary>
    ''' Drives txtRangeFrom04 and txtRangeTo04 from cboFieldName4. When the combo text is empty,
    ''' both boxes are emptied and locked.
    ''' </summary>
    Private Sub cboFieldName4_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboFieldName4.SelectedIndexChanged
        Dim intFieldLength As Integer

        If cboFieldName4.Text <> "" Then
            intFieldLength = GetFieldSize(Microsoft.VisualBasic.Left(cboFieldName4.Text, 2))
            txtRangeFrom04.Editable = True
            txtRangeTo04.Editable = True
            txtRangeFrom04.MaxLength = intFieldLength
            txtRangeTo04.MaxLength = intFieldLength
            If txtRangeFrom04.Text <> "" Then
                txtRangeFrom04.Text = Microsoft.VisualBasic.Left(txtRangeFrom04.Text, intFieldLength)
            End If
            If txtRangeTo04.Text <> "" Then
                txtRangeTo04.Text = Microsoft.VisualBasic.Left(txtRangeTo04.Text, intFieldLength)
            End If
        Else
            '[A067] If no field is select, then clear ranges and disconnect it for input
            txtRangeFrom04.Text = ""
            txtRangeTo04.Text = ""
            txtRangeFrom04.Editable = False
            txtRangeTo04.Editable = False
        End If
    End Sub

    ''' <summary>
    ''' Drives txtRangeFrom05 and txtRangeTo05 from cboFieldName5. For the text to be truncated, the
    ''' size returned for the two-character key must be smaller than the current text length.
    ''' </summary>
    Private Sub cboFieldName5_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboFieldName5.SelectedIndexChanged
        Dim intFieldLength As Integer

        If cboFieldName5.Text <> "" Then
            intFieldLength = GetFieldSize(Microsoft.VisualBasic.Left(cboFieldName5.Text, 2))
            txtRangeFrom05.Editable = True
            txtRangeTo05.Editable = True
            txtRangeFrom05.MaxLength = intFieldLength
            txtRangeTo05.MaxLength = intFieldLength
            If txtRangeFrom05.Text <> "" Then
                txtRangeFrom05.Text = Microsoft.VisualBasic.Left(txtRangeFrom05.Text, intFieldLength)
            End If
            If txtRangeTo05.Text <> "" Then
                txtRangeTo05.Text = Microsoft.VisualBasic.Left(txtRangeTo05.Text, intFieldLength)
            End If
        Else
            '[A067] If no field is select, then clear ranges and disconnect it for input
            txtRangeFrom05.Text = ""
            txtRangeTo05.Text = ""
            txtRangeFrom05.Editable = False
            txtRangeTo05.Editable = False
        End If
    End Sub

    ''' <summary>
    ''' Drives txtRangeFrom06 and txtRangeTo06 from cboFieldName6 with the same lookup, enable and
    ''' truncate steps.
    ''' </summary>
    Private Sub cboFieldName6_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboFieldName6.SelectedIndexChanged
        Dim intFieldLength As Integer

        If cboFieldName6.Text <> "" Then
            intFieldLength = GetFieldSize(Microsoft.VisualBasic.Left(cboFieldName6.Text, 2))
            txtRangeFrom06.Editable = True
            txtRangeTo06.Editable = True
            txtRangeFrom06.MaxLength = intFieldLength
            txtRangeTo06.MaxLength = intFieldLength
            If txtRangeFrom06.Text <> "" Then
                txtRangeFrom06.Text = Microsoft.VisualBasic.Left(txtRangeFrom06.Text, intFieldLength)
            End If
            If txtRangeTo06.Text <> "" Then
                txtRangeTo06.Text = Microsoft.VisualBasic.Left(txtRangeTo06.Text, intFieldLength)
            End If
        Else
            '[A067] If no field is select, then clear ranges and disconnect it for input
            txtRangeFrom06.Text = ""
            txtRangeTo06.Text = ""
            txtRangeFrom06.Editable = False
            txtRangeTo06.Editable = False
        End If
    End Sub

    ''' <summary>
    ''' Drives txtRangeFrom07 and txtRangeTo07 from cboFieldName7. A non-blank selection always
    ''' makes both boxes editable again after an earlier clear.
    ''' </summary>
    Private Sub cboFieldName7_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboFieldName7.SelectedIndexChanged
        Dim intFieldLength As Integer

        If cboFieldName7.Text <> "" Then
            intFieldLength = GetFieldSize(Microsoft.VisualBasic.Left(cboFieldName7.Text, 2))
            txtRangeFrom07.Editable = True
            txtRangeTo07.Editable = True
            txtRangeFrom07.MaxLength = intFieldLength
            txtRangeTo07.MaxLength = intFieldLength
            If txtRangeFrom07.Text <> "" Then
                txtRangeFrom07.Text = Microsoft.VisualBasic.Left(txtRangeFrom07.Text, intFieldLength)
            End If
            If txtRangeTo07.Text <> "" Then
                txtRangeTo07.Text = Microsoft.VisualBasic.Left(txtRangeTo07.Text, intFieldLength)
            End If
        Else
            '[A067] If no field is select, then clear ranges and disconnect it for input
            txtRangeFrom07.Text = ""
            txtRangeTo07.Text = ""
            txtRangeFrom07.Editable = False
            txtRangeTo07.Editable = False
        End If
    End Sub

    ''' <summary>
    ''' Drives txtRangeFrom08 and txtRangeTo08 from cboFieldName8. This is the last combo with a
    ''' change handler in this file.
    ''' </summary>
    Private Sub cboFieldName8_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cboFieldName8.SelectedIndexChanged
        Dim intFieldLength As Integer
        If cboFieldName8.Text <> "" Then
            intFieldLength = GetFieldSize(Microsoft.VisualBasic.Left(cboFieldName8.Text, 2))
            txtRangeFrom08.Editable = True
            txtRangeTo08.Editable = True
            txtRangeFrom08.MaxLength = intFieldLength
            txtRangeTo08.MaxLength = intFieldLength
            If txtRangeFrom08.Text <> "" Then
                txtRangeFrom08.Text = Microsoft.VisualBasic.Left(txtRangeFrom08.Text, intFieldLength)
            End If
            If txtRangeTo08.Text <> "" Then
                txtRangeTo08.Text = Microsoft.VisualBasic.Left(txtRangeTo08.Text, intFieldLength)
            End If
        Else
            '[A067] If no field is select, then clear ranges and disconnect it for input
            txtRangeFrom08.Text = ""
            txtRangeTo08.Text = ""
            txtRangeFrom08.Editable = False
            txtRangeTo08.Editable = False
        End If
    End Sub

End Class
