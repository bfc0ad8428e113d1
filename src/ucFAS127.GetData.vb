' Turns the report settings on screen into one fixed-width parameter string, and runs the controls
' that feed it. On load, LoadDropDowns fills the order and sort combos from in-memory tables, and
' only then do the selection buttons get their icons. GetData later reads those combos and the
' numbered text boxes in grpGroupBox, which it finds by name, and pads each value to a set width.
' The location and category buttons open a selection form held in the shared _mfSelForm field.
' They pass it the current from/to ranges as an interleaved array and write the array it returns
' back into the same boxes. GetRequiredFields lists the visible controls tagged as required, and
' the key-press and focus handlers help with editing.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls
Imports System.Text

Partial Public Class ucFAS127
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Meaning in the result comes only from position, so the order of the Append calls is the
    ''' layout: report name, period end, skip amount, six sort codes, order code, then category,
    ''' function, location, GL fund, local, state and federal ranges, with each From written before
    ''' its To.
    ''' </summary>
    Private Function GetData() As String
        ' If every piece comes back at its requested width, the record is 30+6+9+12+1 = 58
        ' characters of header. Add 40 for categories, 3×56 = 168 for function, location and GL
        ' fund, and 3×128 = 384 for local, state and federal, for 650 in all, well inside the 2000
        ' capacity.
        Dim strbuild As New StringBuilder(2000)

        With frmReport.FAS127

            strbuild.Append(GetFixedLengthString(.qtxtReportName.Text, 30, , True))

            ' A zero date still writes six characters, the same width as an MMDDYY date, so every
            ' later field keeps its offset.
            If isZeroDate(.qdtpPeriodEnd.DateOnScreen) Then
                strbuild.Append("000000")
            Else
                strbuild.Append(getMMDDYYDateFromDate(.qdtpPeriodEnd.DateOnScreen))
            End If

            ' A blank skip amount becomes nine spaces rather than going through the zero-fill
            ' call, so an empty box stays distinct from an entered amount.
            If (.qtxtSkipLessThan.Text Is Nothing) OrElse (.qtxtSkipLessThan.Text.Length = 0) Then
                strbuild.Append(Space(9))
            Else
                strbuild.Append(GetFixedLengthString(.qtxtSkipLessThan.Text, 9, "0"c))
            End If

            Dim qCmb As TELTANORComboBox

            ' Each sort combo adds its 2-character value, so this part is always 12 wide. If a
            ' combo has no selection, its SelectedValue is empty.
            For intSortCount As Integer = 1 To 6
                ' The sort combos are found by the names qcmbPrimarySort1 to qcmbPrimarySort6. If
                ' one is renamed, Controls.Item returns Nothing and the SelectedValue call below
                ' throws. The values come from dtSort, where each code, including the blank entry,
                ' is two characters.
                qCmb = grpGroupBox.Controls.Item("qcmbPrimarySort" & intSortCount.ToString())
                strbuild.Append(qCmb.SelectedValue.ToString())
            Next

            ' The order combo is bound to dtOrder, so this adds the single character "1" or "2".
            strbuild.Append(.qcmbOrder.SelectedValue.ToString())

            'This sections depends on groupbox being named grpGroupBox
            'and the rest of the controls being named in a particular fashion
            'for example qtxtCatFrom1-10   qtxtCatTo1-10   qtxtFunctionFrom1-7
            'qtxtFunctionTo1-7  then same for Location From/To, GL Fund From/To


            Dim qTxt As TELTANORTextBox
            ' There are ten category pairs at width 2 each, 40 characters in all. For example, a
            ' From of "5" passes IsNumeric and takes the zero-filled branch to give "05". An empty
            ' box fails IsNumeric, so it goes through the space-filled branch instead.
            For intCount As Integer = 1 To 10

                qTxt = .grpGroupBox.Controls.Item("qtxtCatFrom" & intCount.ToString())
                If IsNumeric(qTxt.Text) Then
                    ' numeric, right-just, zero filled.
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 2, "0"c))
                Else
                    ' non-numeric, left-just, space filled
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 2, , True))
                End If
                qTxt = .grpGroupBox.Controls.Item("qtxtCatTo" & intCount.ToString())
                If IsNumeric(qTxt.Text) Then
                    ' numeric, right-just, zero filled.
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 2, "0"c))
                Else
                    ' non-numeric, left-just, space filled
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 2, , True))
                End If

            Next

            ' Seven function pairs at width 4 give 56 characters; an entry of "12" becomes "0012"
            ' through the zero-filled branch.
            For intCount As Integer = 1 To 7
                qTxt = .grpGroupBox.Controls.Item("qtxtFunctionFrom" & intCount.ToString())
                If IsNumeric(qTxt.Text) Then
                    ' numeric, right-just, zero filled.
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 4, "0"c))
                Else
                    ' non-numeric, left-just, space filled
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 4, , True))
                End If
                qTxt = .grpGroupBox.Controls.Item("qtxtFunctionTo" & intCount.ToString())
                If IsNumeric(qTxt.Text) Then
                    ' numeric, right-just, zero filled.
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 4, "0"c))
                Else
                    ' non-numeric, left-just, space filled
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 4, , True))
                End If
            Next

            ' Only location pairs 1 to 7 are written, the same seven pairs that
            ' LoadSelectedLocation fills, and they take 56 characters.
            For intCount As Integer = 1 To 7
                qTxt = .grpGroupBox.Controls.Item("qtxtLocationFrom" & intCount.ToString())
                If IsNumeric(qTxt.Text) Then
                    ' numeric, right-just, zero filled.
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 4, "0"c))
                Else
                    ' non-numeric, left-just, space filled
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 4, , True))
                End If
                qTxt = .grpGroupBox.Controls.Item("qtxtLocationTo" & intCount.ToString())
                If IsNumeric(qTxt.Text) Then
                    ' numeric, right-just, zero filled.
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 4, "0"c))
                Else
                    ' non-numeric, left-just, space filled
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 4, , True))
                End If
            Next

            ' GL fund ranges use the same seven-pair, width-4 scheme as function and location.
            For intCount As Integer = 1 To 7
                qTxt = .grpGroupBox.Controls.Item("qtxtGLFundFrom" & intCount.ToString())
                If IsNumeric(qTxt.Text) Then
                    ' numeric, right-just, zero filled.
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 4, "0"c))
                Else
                    ' non-numeric, left-just, space filled
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 4, , True))
                End If
                qTxt = .grpGroupBox.Controls.Item("qtxtGLFundTo" & intCount.ToString())
                If IsNumeric(qTxt.Text) Then
                    ' numeric, right-just, zero filled.
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 4, "0"c))
                Else
                    ' non-numeric, left-just, space filled
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 4, , True))
                End If
            Next

            ' The local, state and federal ranges each have eight pairs at width 8, so each block
            ' adds 8×2×8 = 128 characters; "42" becomes "00000042" through the zero-filled branch.
            For intCount As Integer = 1 To 8
                qTxt = .grpGroupBox.Controls.Item("qtxtLocalFrom" & intCount.ToString())
                If IsNumeric(qTxt.Text) Then
                    ' numeric, right-just, zero filled.
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 8, "0"c))
                Else
                    ' non-numeric, left-just, space filled
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 8, , True))
                End If
                qTxt = .grpGroupBox.Controls.Item("qtxtLocalTo" & intCount.ToString())
                If IsNumeric(qTxt.Text) Then
                    ' numeric, right-just, zero filled.
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 8, "0"c))
                Else
                    ' non-numeric, left-just, space filled
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 8, , True))
                End If

            Next
            ' State ranges use the same layout as the local block above.
            For intCount As Integer = 1 To 8
                qTxt = .grpGroupBox.Controls.Item("qtxtStateFrom" & intCount.ToString())
                If IsNumeric(qTxt.Text) Then
                    ' numeric, right-just, zero filled.
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 8, "0"c))
                Else
                    ' non-numeric, left-just, space filled
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 8, , True))
                End If
                qTxt = .grpGroupBox.Controls.Item("qtxtStateTo" & intCount.ToString())
                If IsNumeric(qTxt.Text) Then
                    ' numeric, right-just, zero filled.
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 8, "0"c))
                Else
                    ' non-numeric, left-just, space filled
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 8, , True))
                End If
            Next
            ' Federal ranges close the record, with the same layout as the local and state blocks.
            For intCount As Integer = 1 To 8
                qTxt = .grpGroupBox.Controls.Item("qtxtFederalFrom" & intCount.ToString())
                If IsNumeric(qTxt.Text) Then
                    ' numeric, right-just, zero filled.
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 8, "0"c))
                Else
                    ' non-numeric, left-just, space filled
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 8, , True))
                End If
                qTxt = .grpGroupBox.Controls.Item("qtxtFederalTo" & intCount.ToString())
                If IsNumeric(qTxt.Text) Then
                    ' numeric, right-just, zero filled.
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 8, "0"c))
                Else
                    ' non-numeric, left-just, space filled
                    strbuild.Append(GetFixedLengthString(qTxt.Text, 8, , True))
                End If
            Next


        End With

        Return strbuild.ToString()
    End Function

    ''' <summary>
    ''' Any character outside ASCII 48–57 ('0' to '9') is marked handled, so the text box never
    ''' receives it.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        ' This check runs after the range test because backspace (8) falls outside 48–57 and has
        ' to be allowed again so that digits can still be erased.
        If Asc(e.KeyChar) = 8 Then e.Handled = False
    End Sub

    Private Sub ucFAS127_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The drop-downs load before the icon code, so the combos have their values even if the
        ' icon lookup fails.
        LoadDropDowns()
        ' Any failure here is swallowed. A button keeps its caption unless its image was set
        ' first, because the text is cleared only after the image is assigned.
        Try
            btnLocationSelections.Image = TELTANORGlobal.GetTELTANORIcon("icoPROPS16").ToBitmap
            btnLocationSelections.Text = ""
            btnCategorySelections.Image = TELTANORGlobal.GetTELTANORIcon("icoPROPS16").ToBitmap
            btnCategorySelections.Text = ""
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fills dtOrder and dtSort and binds the combos to them; it always returns "". Clear removes
    ''' rows but not columns, and Columns.Add rejects a duplicate name, so the tables must not
    ''' already have Value and Description columns.
    ''' </summary>
    Private Function LoadDropDowns() As String

        With dtOrder
            .Clear()
            .Columns.Add("Value")
            .Columns.Add("Description")

            ' There are two order choices, and the one-character Value is what GetData writes out.
            Dim NewRow As DataRow
            NewRow = .NewRow
            NewRow.Item("Value") = "1"
            NewRow.Item("Description") = "Asset ID"
            .Rows.Add(NewRow)

            NewRow = .NewRow
            NewRow.Item("Value") = "2"
            NewRow.Item("Description") = "Description"
            .Rows.Add(NewRow)

        End With

        With qcmbOrder
            .DataSource = dtOrder
            .DisplayMember = "Description"
            .ValueMember = "Value"
            ' The default of "1" (Asset ID) means the order code has a value before the user
            ' changes anything.
            .SelectedValue = "1"
        End With

        With dtSort
            .Clear()
            .Columns.Add("Value")
            .Columns.Add("Description")

            Dim NewRow As DataRow
            NewRow = .NewRow
            ' The blank choice is two spaces, not an empty string, so an unused sort still writes
            ' two characters and GetData's sort section stays 12 wide.
            NewRow.Item("Value") = "  "
            NewRow.Item("Description") = ""
            .Rows.Add(NewRow)
            NewRow = .NewRow
            NewRow.Item("Value") = "CA"
            NewRow.Item("Description") = "Category"
            .Rows.Add(NewRow)
            NewRow = .NewRow
            NewRow.Item("Value") = "FN"
            NewRow.Item("Description") = "Function"
            .Rows.Add(NewRow)
            NewRow = .NewRow
            NewRow.Item("Value") = "LO"
            NewRow.Item("Description") = "Location"
            .Rows.Add(NewRow)
            NewRow = .NewRow
            NewRow.Item("Value") = "GF"
            NewRow.Item("Description") = "GL Fund"
            .Rows.Add(NewRow)
            NewRow = .NewRow
            NewRow.Item("Value") = "PL"
            NewRow.Item("Description") = "Proj/Local"
            .Rows.Add(NewRow)
            NewRow = .NewRow
            NewRow.Item("Value") = "PS"
            NewRow.Item("Description") = "Proj/State"
            .Rows.Add(NewRow)
            NewRow = .NewRow
            NewRow.Item("Value") = "PF"
            NewRow.Item("Description") = "Proj/Federal"
            .Rows.Add(NewRow)
        End With

        'Set the component properties
        Dim qcmbSort As TELTANORComboBox


        ' Each of the six sort combos is bound to its own Copy of dtSort. Combos bound to one
        ' shared DataTable share a position in the same binding context, so choosing a sort in one
        ' would change all the others.
        For intSortCount As Integer = 1 To 6
            Dim dtSortDDL As New DataTable("holddtSort")

            dtSortDDL = dtSort.Copy

            qcmbSort = grpGroupBox.Controls.Item("qcmbPrimarySort" & intSortCount.ToString())
            With qcmbSort
                .DataSource = dtSortDDL
                .DisplayMember = "Description"
                .ValueMember = "Value"
                ' Each sort starts on the blank entry.
                .SelectedValue = "  "
            End With
        Next
        Return ""

    End Function
    ' Array of controls with tag "R" set to them
    Friend Function GetRequiredFields() As Control()
        ' When no control qualifies, ctrls stays Nothing and Nothing is returned, not an empty
        ' array, so callers must check for it. Matches keep the order of grpGroupBox.Controls.
        Dim Ctrl As Control
        Dim ctrls() As Control = Nothing
        Dim intCount As Integer = 0
        For Each Ctrl In grpGroupBox.Controls
            ' The GetType comparison excludes only the exact TELTANORLabel type. The Tag must be a
            ' String before the CType below, so a Tag of any other type is skipped instead of
            ' failing the cast. Hidden controls are never returned.
            If Not Ctrl.Tag Is Nothing AndAlso _
               Not Ctrl.GetType Is GetType(TELTANORLabel) AndAlso _
               Ctrl.Visible AndAlso _
                Ctrl.Tag.GetType Is GetType(System.String) Then

                ' Trim lets a Tag such as " R " count as well.
                If (Trim(CType(Ctrl.Tag, String)) = "R") Then
                    ' The array grows by one slot per match, and Preserve keeps the controls
                    ' already found.
                    ReDim Preserve ctrls(intCount)
                    ctrls(intCount) = Ctrl
                    intCount += 1
                End If
            End If

        Next
        Return ctrls
    End Function
    ''' <summary>
    ''' Selecting all the text on entry means that typing replaces the old value. Senders that are
    ''' not TELTANORTextBox are ignored.
    ''' </summary>
    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim txt As TELTANORTextBox
        txt = TryCast(sender, TELTANORTextBox)
        If Not txt Is Nothing Then
            txt.SelectAll()

        End If
    End Sub


    '-----------------------------------------   Location Selections ------------------------------------
    Private Sub btnLocationSelections_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocationSelections.Click
        ' _mfSelForm is shared by the location and category buttons, so any selection form still
        ' open, of either kind, is closed before the new one replaces it in the field.
        If _mfSelForm IsNot Nothing AndAlso Not _mfSelForm.IsDisposed Then _mfSelForm.Close()
        _mfSelForm = New frmMasterFileSelect
        ' The form gets the current ranges in the interleaved from/to layout built by GetLocation.
        _mfSelForm.Data = GetLocation()
        _mfSelForm.MasterFileID = "location"
        _mfSelForm.MFasRange = True
        _mfSelForm.AllowDups = True
        ' DataReturned brings the chosen ranges back, and FormClosed removes the handlers however
        ' the form is closed.
        AddHandler _mfSelForm.DataReturned, AddressOf LocationSelFormReturn
        AddHandler _mfSelForm.FormClosed, AddressOf LocationSelFormClosed
        ' The form is shown modeless, so this returns at once and results come back only through
        ' the DataReturned event.
        _mfSelForm.Show()
    End Sub

    ''' <summary>
    ''' The handler detaches itself before loading, so each opening of the form can update the text
    ''' boxes at most once.
    ''' </summary>
    Private Sub LocationSelFormReturn()
        Try
            RemoveHandler _mfSelForm.DataReturned, AddressOf LocationSelFormReturn
        Catch ex As Exception
        End Try
        ' The returned array is read from the same form instance that raised the event, and its
        ' layout must match GetLocation's.
        LoadSelectedLocation(_mfSelForm.GetReturnArray)
    End Sub
    ' This one is in case the user hits the "X" on the top right of the form 
    ' instead of the cancel button
    Private Sub LocationSelFormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        Try
            RemoveHandler _mfSelForm.DataReturned, AddressOf LocationSelFormReturn
        Catch ex As Exception
        End Try
        Try
            RemoveHandler _mfSelForm.FormClosed, AddressOf LocationSelFormClosed
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Builds a 20-slot array in which slot 2k holds From k+1 and slot 2k+1 holds To k+1. For
    ''' example, From3 = "0100" and To3 = "0200" land in MyData(4) and MyData(5). Slots 14 to 19
    ''' stay Nothing because only seven location pairs exist.
    ''' </summary>
    Private Function GetLocation() As String()
        Dim MyData() As String = _
            {qtxtLocationFrom1.Text, Nothing, _
             qtxtLocationFrom2.Text, Nothing, _
             qtxtLocationFrom3.Text, Nothing, _
             qtxtLocationFrom4.Text, Nothing, _
             qtxtLocationFrom5.Text, Nothing, _
             qtxtLocationFrom6.Text, Nothing, _
             qtxtLocationFrom7.Text, Nothing, _
             Nothing, Nothing, _
             Nothing, Nothing, _
             Nothing, Nothing}

        ' The odd slots are filled after construction; together with the Nothing placeholders
        ' above, this keeps each pair adjacent.
        MyData(1) = qtxtLocationTo1.Text
        MyData(3) = qtxtLocationTo2.Text
        MyData(5) = qtxtLocationTo3.Text
        MyData(7) = qtxtLocationTo4.Text
        MyData(9) = qtxtLocationTo5.Text
        MyData(11) = qtxtLocationTo6.Text
        MyData(13) = qtxtLocationTo7.Text
        Return MyData

    End Function

    ''' <summary>
    ''' Reverses GetLocation's layout. The array must have at least 14 entries, and any slots from
    ''' 14 onward are ignored.
    ''' </summary>
    Private Sub LoadSelectedLocation(ByVal pstrData() As String)
        qtxtLocationFrom1.Text = pstrData(0)
        qtxtLocationFrom2.Text = pstrData(2)
        qtxtLocationFrom3.Text = pstrData(4)
        qtxtLocationFrom4.Text = pstrData(6)
        qtxtLocationFrom5.Text = pstrData(8)
        qtxtLocationFrom6.Text = pstrData(10)
        qtxtLocationFrom7.Text = pstrData(12)
        qtxtLocationTo1.Text = pstrData(1)
        qtxtLocationTo2.Text = pstrData(3)
        qtxtLocationTo3.Text = pstrData(5)
        qtxtLocationTo4.Text = pstrData(7)
        qtxtLocationTo5.Text = pstrData(9)
        qtxtLocationTo6.Text = pstrData(11)
        qtxtLocationTo7.Text = pstrData(13)
    End Sub

    '-----------------------------------------   Category Selections ------------------------------------
    Private Sub btnCategorySelections_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCategorySelections.Click
        ' Does the same as the location button, but with category ranges and MasterFileID
        ' "category".
        If _mfSelForm IsNot Nothing AndAlso Not _mfSelForm.IsDisposed Then _mfSelForm.Close()
        _mfSelForm = New frmMasterFileSelect
        _mfSelForm.Data = GetCategory()
        _mfSelForm.MasterFileID = "category"
        _mfSelForm.MFasRange = True
        _mfSelForm.AllowDups = True
        AddHandler _mfSelForm.DataReturned, AddressOf CategorySelFormReturn
        AddHandler _mfSelForm.FormClosed, AddressOf CategorySelFormClosed
        _mfSelForm.Show()
    End Sub

    ''' <summary>
    ''' Detaches itself first so that the category boxes are loaded only once per opening.
    ''' </summary>
    Private Sub CategorySelFormReturn()
        Try
            RemoveHandler _mfSelForm.DataReturned, AddressOf CategorySelFormReturn
        Catch ex As Exception
        End Try
        LoadSelectedCategory(_mfSelForm.GetReturnArray)
    End Sub
    ' This one is in case the user hits the "X" on the top right of the form 
    ' instead of the cancel button
    Private Sub CategorySelFormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs)
        Try
            RemoveHandler _mfSelForm.DataReturned, AddressOf CategorySelFormReturn
        Catch ex As Exception
        End Try
        Try
            RemoveHandler _mfSelForm.FormClosed, AddressOf CategorySelFormClosed
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same interleaved layout as GetLocation, but all 20 slots hold data, since there are
    ''' ten category pairs; From10 is at 18 and To10 at 19.
    ''' </summary>
    Private Function GetCategory() As String()
        Dim MyData() As String = _
            {qtxtCatFrom1.Text, Nothing, _
             qtxtCatFrom2.Text, Nothing, _
             qtxtCatFrom3.Text, Nothing, _
             qtxtCatFrom4.Text, Nothing, _
             qtxtCatFrom5.Text, Nothing, _
             qtxtCatFrom6.Text, Nothing, _
             qtxtCatFrom7.Text, Nothing, _
             qtxtCatFrom8.Text, Nothing, _
             qtxtCatFrom9.Text, Nothing, _
             qtxtCatFrom10.Text, Nothing}

        MyData(1) = qtxtCatTo1.Text
        MyData(3) = qtxtCatTo2.Text
        MyData(5) = qtxtCatTo3.Text
        MyData(7) = qtxtCatTo4.Text
        MyData(9) = qtxtCatTo5.Text
        MyData(11) = qtxtCatTo6.Text
        MyData(13) = qtxtCatTo7.Text
        MyData(15) = qtxtCatTo8.Text
        MyData(17) = qtxtCatTo9.Text
        MyData(19) = qtxtCatTo10.Text
        Return MyData

    End Function


    ''' <summary>
    ''' Reverses GetCategory's layout; the returned array must have at least 20 entries.
    ''' </summary>
    Private Sub LoadSelectedCategory(ByVal pstrData() As String)
        qtxtCatFrom1.Text = pstrData(0)
        qtxtCatFrom2.Text = pstrData(2)
        qtxtCatFrom3.Text = pstrData(4)
        qtxtCatFrom4.Text = pstrData(6)
        qtxtCatFrom5.Text = pstrData(8)
        qtxtCatFrom6.Text = pstrData(10)
        qtxtCatFrom7.Text = pstrData(12)
        qtxtCatFrom8.Text = pstrData(14)
        qtxtCatFrom9.Text = pstrData(16)
        qtxtCatFrom10.Text = pstrData(18)

        qtxtCatTo1.Text = pstrData(1)
        qtxtCatTo2.Text = pstrData(3)
        qtxtCatTo3.Text = pstrData(5)
        qtxtCatTo4.Text = pstrData(7)
        qtxtCatTo5.Text = pstrData(9)
        qtxtCatTo6.Text = pstrData(11)
        qtxtCatTo7.Text = pstrData(13)
        qtxtCatTo8.Text = pstrData(15)
        qtxtCatTo9.Text = pstrData(17)
        qtxtCatTo10.Text = pstrData(19)
    End Sub


End Class
