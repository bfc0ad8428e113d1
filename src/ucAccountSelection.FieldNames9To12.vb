' Keeps each range box pair for field slots 9 to 12 in step with the field chosen in that slot's
' combo box. Each handler serves one slot and changes only its own From/To pair. When a field is
' chosen, the first two characters of the combo text go to GetFieldSize, and the result becomes
' the length limit for both boxes, with any existing text cut to fit. When the combo text is
' blank, both boxes are emptied and locked. The four handlers differ only in control suffix, so a
' change to one should be mirrored in the other three.
Partial Public Class ucAccountSelection
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Runs on every change of selected index, including a cleared selection, whose blank text
    ''' takes the Else branch.
    ''' </summary>
    Private Sub cboFieldName9_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboFieldName9.SelectedIndexChanged

        'if field name has been selected
        If cboFieldName9.Text <> "" Then

            'get the maximum number of characters
            Dim intMaxLength As Integer = GetFieldSize(Strings.Left(cboFieldName9.Text, 2))

            'set the maximum number of characters
            txtRangeFrom09.Editable = True
            txtRangeTo09.Editable = True
            ' Both bounds share one limit, so the From and To values of a range always fit the
            ' same field size.
            txtRangeFrom09.MaxLength = intMaxLength
            txtRangeTo09.MaxLength = intMaxLength

            If txtRangeFrom09.Text <> "" Then
                ' Cuts text typed under an earlier, longer field down to the new limit: with a
                ' limit of 4, "123456" becomes "1234", while text already short enough is left as
                ' it is.
                txtRangeFrom09.Text = Strings.Left(txtRangeFrom09.Text, intMaxLength)
            End If

            If txtRangeTo09.Text <> "" Then
                txtRangeTo09.Text = Strings.Left(txtRangeTo09.Text, intMaxLength)
            End If

        Else

            'disable textboxes
            txtRangeFrom09.Text = ""
            ' Text is cleared as well as locked, so a value entered for a previously chosen field
            ' is not kept for a slot with no field.
            txtRangeTo09.Text = ""
            txtRangeFrom09.Editable = False
            txtRangeTo09.Editable = False

        End If

    End Sub

    ''' <summary>
    ''' Same steps as slot 9, applied to cboFieldName10 and the From10/To10 boxes.
    ''' </summary>
    Private Sub cboFieldName10_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboFieldName10.SelectedIndexChanged

        'if field name has been selected
        If cboFieldName10.Text <> "" Then

            'get the maximum number of characters
            Dim intMaxLength As Integer = GetFieldSize(Strings.Left(cboFieldName10.Text, 2))

            'set the maximum number of characters
            txtRangeFrom10.Editable = True
            txtRangeTo10.Editable = True
            txtRangeFrom10.MaxLength = intMaxLength
            txtRangeTo10.MaxLength = intMaxLength

            If txtRangeFrom10.Text <> "" Then
                ' As for slot 9, existing text longer than the new limit is cut from the right.
                txtRangeFrom10.Text = Strings.Left(txtRangeFrom10.Text, intMaxLength)
            End If

            If txtRangeTo10.Text <> "" Then
                txtRangeTo10.Text = Strings.Left(txtRangeTo10.Text, intMaxLength)
            End If

        Else

            'disable textboxes
            txtRangeFrom10.Text = ""
            txtRangeTo10.Text = ""
            txtRangeFrom10.Editable = False
            txtRangeTo10.Editable = False

        End If

    End Sub

    ''' <summary>
    ''' Same steps as slot 9, applied to cboFieldName11 and the From11/To11 boxes.
    ''' </summary>
    Private Sub cboFieldName11_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboFieldName11.SelectedIndexChanged

        'if field name has been selected
        If cboFieldName11.Text <> "" Then

            'get the maximum number of characters
            Dim intMaxLength As Integer = GetFieldSize(Strings.Left(cboFieldName11.Text, 2))

            'set the maximum number of characters
            txtRangeFrom11.Editable = True
            txtRangeTo11.Editable = True
            txtRangeFrom11.MaxLength = intMaxLength
            txtRangeTo11.MaxLength = intMaxLength

            If txtRangeFrom11.Text <> "" Then
                txtRangeFrom11.Text = Strings.Left(txtRangeFrom11.Text, intMaxLength)
            End If

            If txtRangeTo11.Text <> "" Then
                txtRangeTo11.Text = Strings.Left(txtRangeTo11.Text, intMaxLength)
            End If

        Else

            'disable textboxes
            txtRangeFrom11.Text = ""
            txtRangeTo11.Text = ""
            txtRangeFrom11.Editable = False
            txtRangeTo11.Editable = False

        End If

    End Sub

    ''' <summary>
    ''' Same steps as slot 9, applied to cboFieldName12 and the From12/To12 boxes, the last slot in
    ''' this group.
    ''' </summary>
    Private Sub cboFieldName12_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboFieldName12.SelectedIndexChanged

        'if field name has been selected
        If cboFieldName12.Text <> "" Then

            'get the maximum number of characters
            Dim intMaxLength As Integer = GetFieldSize(Strings.Left(cboFieldName12.Text, 2))

            'set the maximum number of characters
            txtRangeFrom12.Editable = True
            txtRangeTo12.Editable = True
            txtRangeFrom12.MaxLength = intMaxLength
            txtRangeTo12.MaxLength = intMaxLength

            If txtRangeFrom12.Text <> "" Then
                txtRangeFrom12.Text = Strings.Left(txtRangeFrom12.Text, intMaxLength)
            End If

            If txtRangeTo12.Text <> "" Then
                txtRangeTo12.Text = Strings.Left(txtRangeTo12.Text, intMaxLength)
            End If

        Else

            'disable textboxes
            txtRangeFrom12.Text = ""
            ' Both boxes are emptied and then made non-editable, the same as in the other three
            ' slots.
            txtRangeTo12.Text = ""
            txtRangeFrom12.Editable = False
            txtRangeTo12.Editable = False

        End If

    End Sub


End Class
