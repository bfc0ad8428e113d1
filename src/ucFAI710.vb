' Builds the fixed-width request message for the FAI710 report from the fields on
' frmReport.FAI710, and lets the user fill the ten set boxes from a separate selection form. Send
' writes a header of job file, padding, district, site, year, security block and a four-character
' length, then appends the parameter block that GetData builds field by field. The set-selection
' button opens frmInvSetSel and seeds it with the current box texts from GetSets. When the form
' raises DataReturned, its returned array is copied back into the boxes, and both handlers are
' detached when it closes.
Imports TELTANORSystem.TELTANORNetBase

Public Class ucFAI710
    Inherits System.Windows.Forms.UserControl

    Public Shared ReadOnly Property MySize() As System.Drawing.Size
        Get
            Return New System.Drawing.Size(675, 285)
        End Get
    End Property

    ''' <summary>
    ''' The message comes back through the ByRef argument, replacing whatever the caller passed in.
    ''' The report fields are read from the frmReport.FAI710 instance rather than from any instance
    ''' of this control.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim jobFile As String = "FAI710.!PJFAS.!PACT           " ' .!P<library>.!P<Account file>

        ' PadLeft only lengthens a value, for example district "7" becomes "07". A value already
        ' longer than its width is kept whole and moves every later field to the right.
        Dim district As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim yearCode As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim site As String = TELTANORClass.UserSite.PadLeft(4, "0"c)

        Dim ReportData As String = frmReport.FAI710.GetData

        Dim Security As String = "USERNAMEPASSWORDACCOUNT1PP"

        ' Holds the length of the parameter block as four characters padded with "0". If each
        ' piece in GetData comes back at its fixed width, the block is 30 + 1 + 10×6 + 4 = 95
        ' characters long.
        Dim ParamLength As String = CoreRoutines.GetFixedLengthString(ReportData.Length, 4, "0"c, False)

        ' The order is district, site, then year, which differs from the order they are
        ' declared in. Each field's position depends on the widths of all the fields before it.
        msgSend = jobFile & Space(8) & district & site & yearCode & Security & ParamLength & ReportData

    End Sub

    Private Function GetData() As String
        Dim sData As New System.Text.StringBuilder(2000)

        With sData
            ' The parameter block is positional, so every field below must add exactly its width,
            ' including when the field is blank.
            .Append(CoreRoutines.GetFixedLengthString(frmReport.FAI710.qtxtReportName.Text, 30, " "c, True))
            ' Only the first character of the combo text is sent. A blank combo adds one space so
            ' that later fields keep their positions.
            If frmReport.FAI710.qcboSortSeq.Text <> "" Then
                .Append(Strings.Left(frmReport.FAI710.qcboSortSeq.Text, 1))
            Else
                .Append(Space(1))
            End If

            ' Each set box adds a 6-character slot, in box order 01 to 10, holding only the ID
            ' part of the displayed text. An empty box adds six spaces.
            If frmReport.FAI710.qtxtSet01.Text <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(ReturnID(frmReport.FAI710.qtxtSet01.Text), 6, " "c, True))
            Else
                .Append(Space(6))
            End If

            If frmReport.FAI710.qtxtSet02.Text <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(ReturnID(frmReport.FAI710.qtxtSet02.Text), 6, " "c, True))
            Else
                .Append(Space(6))
            End If

            If frmReport.FAI710.qtxtSet03.Text <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(ReturnID(frmReport.FAI710.qtxtSet03.Text), 6, " "c, True))
            Else
                .Append(Space(6))
            End If

            If frmReport.FAI710.qtxtSet04.Text <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(ReturnID(frmReport.FAI710.qtxtSet04.Text), 6, " "c, True))
            Else
                .Append(Space(6))
            End If

            If frmReport.FAI710.qtxtSet05.Text <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(ReturnID(frmReport.FAI710.qtxtSet05.Text), 6, " "c, True))
            Else
                .Append(Space(6))
            End If

            If frmReport.FAI710.qtxtSet06.Text <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(ReturnID(frmReport.FAI710.qtxtSet06.Text), 6, " "c, True))
            Else
                .Append(Space(6))
            End If

            If frmReport.FAI710.qtxtSet07.Text <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(ReturnID(frmReport.FAI710.qtxtSet07.Text), 6, " "c, True))
            Else
                .Append(Space(6))
            End If

            If frmReport.FAI710.qtxtSet08.Text <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(ReturnID(frmReport.FAI710.qtxtSet08.Text), 6, " "c, True))
            Else
                .Append(Space(6))
            End If

            If frmReport.FAI710.qtxtSet09.Text <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(ReturnID(frmReport.FAI710.qtxtSet09.Text), 6, " "c, True))
            Else
                .Append(Space(6))
            End If

            If frmReport.FAI710.qtxtSet10.Text <> "" Then
                .Append(CoreRoutines.GetFixedLengthString(ReturnID(frmReport.FAI710.qtxtSet10.Text), 6, " "c, True))
            Else
                .Append(Space(6))
            End If

            ' The flags are sent in the order Added, Resolved, Transferred, Lost, one character
            ' each, and that order sets their positions in the block.
            If frmReport.FAI710.qcboAdded.Text <> "" Then
                .Append(Strings.Left(frmReport.FAI710.qcboAdded.Text, 1))
            Else
                .Append(Space(1))
            End If

            If frmReport.FAI710.qcboResolved.Text <> "" Then
                .Append(Strings.Left(frmReport.FAI710.qcboResolved.Text, 1))
            Else
                .Append(Space(1))
            End If

            If frmReport.FAI710.qcboTransferred.Text <> "" Then
                .Append(Strings.Left(frmReport.FAI710.qcboTransferred.Text, 1))
            Else
                .Append(Space(1))
            End If

            If frmReport.FAI710.qcboLost.Text <> "" Then
                .Append(Strings.Left(frmReport.FAI710.qcboLost.Text, 1))
            Else
                .Append(Space(1))
            End If

        End With

        Return sData.ToString()

    End Function

    ''' <summary>
    ''' The first test rejects every character outside '0' to '9' (codes 48 to 57), which also
    ''' rejects backspace. The second test lets backspace through again, so the user can still
    ''' delete digits.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If

        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If

    End Sub

    Private Sub ucFAI710_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Selecting the whole text on entry means that typing replaces the current value instead of
    ''' adding to it.
    ''' </summary>
    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim txtContainer As TELTANORSystem.GUI.Controls.TELTANORTextBox
        txtContainer = TryCast(sender, TELTANORSystem.GUI.Controls.TELTANORTextBox)
        If txtContainer IsNot Nothing Then
            ' Here you will have a strongly typed variable txtContainer
            ' referencing the textbox that raised the event
            txtContainer.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Clears the fields on frmReport.FAI710, the same fields GetData reads, rather than the fields
    ''' of this instance.
    ''' </summary>
    Public Sub ClearField()
        With frmReport.FAI710
            .qtxtReportName.Clear()
            .qtxtSet01.Clear()
            .qtxtSet02.Clear()
            .qtxtSet03.Clear()
            .qtxtSet04.Clear()
            .qtxtSet05.Clear()
            .qtxtSet06.Clear()
            .qtxtSet07.Clear()
            .qtxtSet08.Clear()
            .qtxtSet09.Clear()
            .qtxtSet10.Clear()
            .qcboAdded.Text = ""
            .qcboLost.Text = ""
            .qcboResolved.Text = ""
            .qcboTransferred.Text = ""
            .qcboSortSeq.Text = ""
        End With
    End Sub

    ''' <summary>
    ''' Keeps the text before the first " - ", so "A12 - Stores" gives "A12". Because empty entries
    ''' are removed, " - X" gives "X".
    ''' </summary>
    Private Function ReturnID(ByVal DispText As String) As String
        Return DispText.Split(New String() {" - "}, StringSplitOptions.RemoveEmptyEntries)(0)
    End Function

    '  Selection Form 
    Private _SelForm As frmInvSetSel
    Private _CurrentTextBox As Integer = 1
    Private _GotSets As Boolean = False

    Private _InvSets As New SortedDictionary(Of String, String)

    ' Selection Form 
    Private Sub qbtnSetSel_Click(sender As Object, e As EventArgs) Handles qbtnSetSel.Click
        ' Reuses an open selection form and brings it to the front, so that only one form feeds
        ' the boxes at a time.
        If _SelForm IsNot Nothing AndAlso Not _SelForm.IsDisposed AndAlso _SelForm.Visible Then
            _SelForm.Activate()
            Return
        End If
        _SelForm = New frmInvSetSel()
        ' The form receives the ten current box texts in order 01 to 10, the same order in which
        ' LoadSelectedSets writes them back.
        _SelForm.Data = GetSets()
        AddHandler _SelForm.DataReturned, AddressOf SelFormReturn
        AddHandler _SelForm.FormClosed, AddressOf SelFormClosed
        _SelForm.Show()
    End Sub

    Private Function GetSets() As String()
        Dim strArray() As String = {qtxtSet01.Text,
            qtxtSet02.Text, qtxtSet03.Text, qtxtSet04.Text, qtxtSet05.Text,
            qtxtSet06.Text, qtxtSet07.Text, qtxtSet08.Text, qtxtSet09.Text,
            qtxtSet10.Text}
        Return strArray
    End Function

    ''' <summary>
    ''' Detaches the handler before loading so that a further DataReturned from the same form does
    ''' not reload the boxes. Any error from the removal is swallowed.
    ''' </summary>
    Private Sub SelFormReturn()
        Try : RemoveHandler _SelForm.DataReturned, AddressOf SelFormReturn : Catch ex As Exception : End Try
        LoadSelectedSets(_SelForm.GetReturnArray())
    End Sub

    ''' <summary>
    ''' Detaching both handlers on close stops the closed form's events from reaching this control.
    ''' The Try blocks ignore a handler that was already removed.
    ''' </summary>
    Private Sub SelFormClosed(sender As Object, e As FormClosedEventArgs)
        ' Form has returned and is now closing.
        Try : RemoveHandler _SelForm.DataReturned, AddressOf SelFormReturn : Catch ex As Exception : End Try
        Try : RemoveHandler _SelForm.FormClosed, AddressOf SelFormClosed : Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' Needs at least ten entries, with entry 0 going to box 01. A shorter array throws when the
    ''' missing index is read, after the earlier boxes have already been overwritten.
    ''' </summary>
    Private Sub LoadSelectedSets(ByVal pstrData() As String)
        qtxtSet01.Text = pstrData(0)
        qtxtSet02.Text = pstrData(1)
        qtxtSet03.Text = pstrData(2)
        qtxtSet04.Text = pstrData(3)
        qtxtSet05.Text = pstrData(4)
        qtxtSet06.Text = pstrData(5)
        qtxtSet07.Text = pstrData(6)
        qtxtSet08.Text = pstrData(7)
        qtxtSet09.Text = pstrData(8)
        qtxtSet10.Text = pstrData(9)
    End Sub

End Class
