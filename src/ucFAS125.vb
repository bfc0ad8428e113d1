' Builds the fixed-width request for report FAS125 from the selections on this user control. The
' load handler fills the location and category range lists from shared site and category tables,
' then clears the fields and sets the skip value. GetData reads the live form instance
' frmReport.FAS125 and joins the report name, location range, category range, period end and skip
' value into one positional record, filling blanks with open-range defaults. Send wraps that
' record in a header and hands it back through its ByRef argument. GetRequiredFields gives callers
' the controls tagged "R" to check before sending.
Imports TELTANORSystem
Imports TELTANORSystem.TELTANORNetBase

Public Class ucFAS125
    ''' <summary>
    ''' Shared, so the control's fixed 560 by 282 size can be read without creating an instance.
    ''' </summary>
    Public Shared ReadOnly Property MySize() As Size
        Get
            Return New Size(560, 282)
        End Get
    End Property

    ''' <summary>
    ''' Resets every input to empty; GetData then turns empty selections into the widest range
    ''' defaults.
    ''' </summary>
    Public Sub ClearField()
        qtxtReportName.Clear()
        qdtpPeriodEnd.ClearDate()
        cboCategoryFrom.SelectedValue = ""
        cboCategoryTo.SelectedValue = ""
        cmbBegLocation.SelectedValue = ""
        cmbEndLocation.SelectedValue = ""
        qtxtSkipLessThan.Clear()
    End Sub

    ''' <summary>
    ''' Reads the form instance frmReport.FAS125 rather than Me, so that instance must be loaded and
    ''' filled before this is called.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        ' PadLeft adds leading zeros only to short values, so a district of "7" becomes "07".
        Dim district As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim yearCode As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim site As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim jobFile As String = "FAS125.!PJFAS.!PACT           "
        Dim credentials As String = "USERNAMEPASSWORDACCOUNT1PP"

        Dim msgData As String
        Dim msgLength As String
        msgData = frmReport.FAS125.GetData
        ' The length field is the record's character count fixed to four characters. When every
        ' field fills its width it is 30+4+4+2+2+6+8 = 56, giving "0056".
        msgLength = CoreRoutines.GetFixedLengthString(msgData.Length, 4, "0"c, False)
        ' Fields are joined by position with no separators, so their order and widths must match
        ' what the back end expects. The layout is the job file, 8 spaces, district (2), site (4),
        ' year (2), credentials, data length (4), then the data.
        msgSend = jobFile & Space(8) & district & site & yearCode & credentials & msgLength & msgData


    End Sub
    Private Function GetData() As String
        Dim sBuilder As New Text.StringBuilder(2000)
        With frmReport.FAS125
            sBuilder.Append(CoreRoutines.GetFixedLengthString(.qtxtReportName.Text, 30, " "c, True))
            ' A blank or Nothing selection becomes "0000", the lowest location, so the range is
            ' open at the bottom.
            If .cmbBegLocation.SelectedValue Is Nothing OrElse .cmbBegLocation.SelectedValue.ToString = "" Then
                sBuilder.Append(CoreRoutines.GetFixedLengthString("0000", 4, " "c, True))
            Else
                sBuilder.Append(CoreRoutines.GetFixedLengthString(.cmbBegLocation.SelectedValue.ToString, 4, "0"c, False))
            End If

            If .cmbEndLocation.SelectedValue Is Nothing OrElse .cmbEndLocation.SelectedValue.ToString = "" Then
                ' A blank end location becomes "9999", so the range is open at the top.
                sBuilder.Append(CoreRoutines.GetFixedLengthString("9999", 4, " "c, True))
            Else
                sBuilder.Append(CoreRoutines.GetFixedLengthString(.cmbEndLocation.SelectedValue.ToString, 4, "0"c, False))
            End If

            If .cboCategoryFrom.SelectedValue Is Nothing OrElse .cboCategoryFrom.SelectedValue.ToString = "" Then
                ' Empty category bounds default to "00" and "99", matching the location defaults.
                sBuilder.Append(CoreRoutines.GetFixedLengthString("00", 2, " "c, True))
            Else
                sBuilder.Append(CoreRoutines.GetFixedLengthString(.cboCategoryFrom.SelectedValue.ToString, 2, "0"c, False))
            End If

            If .cboCategoryTo.SelectedValue Is Nothing OrElse .cboCategoryTo.SelectedValue.ToString = "" Then
                sBuilder.Append(CoreRoutines.GetFixedLengthString("99", 2, " "c, True))
            Else
                sBuilder.Append(CoreRoutines.GetFixedLengthString(.cboCategoryTo.SelectedValue.ToString, 2, "0"c, False))
            End If


            ' A zero date is sent as six zeros instead of a formatted date.
            If modGlobal.isZeroDate(.qdtpPeriodEnd.DateOnScreen) Then
                sBuilder.Append("000000")
            Else
                sBuilder.Append(modGlobal.getMMDDYYDateFromDate(.qdtpPeriodEnd.DateOnScreen))
            End If

            If .qtxtSkipLessThan.Text Is Nothing OrElse .qtxtSkipLessThan.Text.Length = 0 Then
                ' With no skip amount, the eight-character field is left as spaces rather than
                ' zeros.
                sBuilder.Append(Space(8))
            Else
                sBuilder.Append(CoreRoutines.GetFixedLengthString(.qtxtSkipLessThan.Text, 8, "0"c, False))
            End If

        End With
        Return sBuilder.ToString
    End Function

    ''' <summary>
    ''' Codes 48 to 57 are the digits 0 to 9, and any other key is swallowed. The second check runs
    ''' afterwards to let backspace (8) through again, because the first check has just blocked it.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub ucFAS125_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The lists are loaded before ClearField, so its empty selections apply to bound lists.
        ' The skip default of 5000 is set after the clear so the clear doesn't wipe it.
        LoadRangeDropDowns()
        ClearField()

        qtxtSkipLessThan.Text = "5000"

    End Sub

    Friend Sub LoadRangeDropDowns()
        Dim sCol As String = ""
        Dim sOrder As String = ""
        Dim sCmd As String = ""
        Dim dt As DataTable

        ' load the range drop downs with location and category data

        ' Begin Location
        sCol = "Name"
        sOrder = " ASC"
        sCmd = "{0} {1}"
        Try
            ' Sort errors, such as a missing Name column, are swallowed so the list still binds,
            ' just unsorted.
            EntryPoint._dtFassetSite.DefaultView.Sort = String.Format(sCmd, sCol, sOrder)
        Catch ex As Exception
        End Try
        With cmbBegLocation
            .Clear()
            .AddItem("", "")
            ' Only the begin lists get a blank entry first, which is the empty selection GetData
            ' reads as the open lower bound.
            .DataSource = EntryPoint._dtFassetSite
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With

        ' END LOCATION
        dt = EntryPoint._dtFassetSite.Copy
        sCol = "Name"
        sOrder = " ASC"
        sCmd = "{0} {1}"
        Try
            dt.DefaultView.Sort = String.Format(sCmd, sCol, sOrder)
        Catch ex As Exception
        End Try

        With cmbEndLocation
            .Clear()
            .DataSource = dt
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                ' Setting the index can throw on an empty list, and that error is ignored.
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        ' BEGIN CATEGORY
        sCol = "Name"
        sOrder = " ASC"
        sCmd = "{0} {1}"
        Try
            EntryPoint._dtFassetCategory.DefaultView.Sort = String.Format(sCmd, sCol, sOrder)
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

        Dim dt1 As DataTable
        ' Same as the location copy: the copy keeps the "to" category selection independent of the
        ' "from" one.
        dt1 = EntryPoint._dtFassetCategory.Copy
        sCol = "Name"
        sOrder = " ASC"
        sCmd = "{0} {1}"
        Try
            dt1.DefaultView.Sort = String.Format(sCmd, sCol, sOrder)
        Catch ex As Exception

        End Try
        With cboCategoryTo
            .Clear()
            .DataSource = dt1
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

    End Sub
    ' Summary:
    '     Returns actual controls whose tags are set
    '     to an "R".
    '
    ' Parameters:
    '   None.
    '
    ' Returns:
    '     An array of the required controls.
    Friend Function GetRequiredFields() As System.Windows.Forms.Control()
        ' The array stays Nothing when no control qualifies, so callers must check for Nothing,
        ' not only for zero length.
        Dim ctlArray() As System.Windows.Forms.Control = Nothing
        Dim intIndex As Integer
        intIndex = 0
        ' Note:
        '       Controls must have the TAG property 
        ' set to an "R" to be returned as required fields
        For Each ctl As Windows.Forms.Control In Me.grpGroupBox.Controls
            ' Labels, hidden controls and non-string tags are excluded, and the string tag is
            ' trimmed before it is compared with "R".
            If ctl.Tag IsNot Nothing AndAlso
                ctl.GetType IsNot GetType(GUI.Controls.TELTANORLabel) AndAlso
                ctl.Visible AndAlso ctl.Tag.GetType Is GetType(String) Then
                If Trim(CStr(ctl.Tag)) = "R" Then
                    ' The array grows by one slot for each match and keeps the controls in the
                    ' group's order.
                    ReDim Preserve ctlArray(intIndex)
                    ctlArray(intIndex) = ctl
                    intIndex = intIndex + 1
                End If
            End If
        Next

        Return ctlArray
    End Function

    Private Sub TextBox_Enter(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs)
        Dim txt As GUI.Controls.TELTANORTextBox = TryCast(sender, GUI.Controls.TELTANORTextBox)
        If txt IsNot Nothing Then
            ' Selecting all on entry lets typed input replace the old value instead of adding to
            ' it.
            txt.SelectAll()
        End If
    End Sub
End Class
