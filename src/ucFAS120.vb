''' <summary>
''' Hosts the filter fields for the FAS120 report and builds the request string sent for it.
''' LoadRangeDropDowns fills the location and category combo boxes from the shared EntryPoint
''' tables, and ClearField then resets them on load. The shared Send method asks the
''' frmReport.FAS120 instance, not the caller's instance, for GetData's 48-character fixed-width
''' body. It then prefixes a header with the user's district, site and year codes, fixed literals
''' and a four-digit body length. GetRequiredFields lets callers find the visible controls tagged
''' "R" before sending.
''' </summary>
Public Class ucFAS120

    Public Shared ReadOnly Property MySize() As Size
        Get
            Return New Size(609, 262)
        End Get
    End Property

    ''' <summary>
    ''' Works only after LoadRangeDropDowns has bound the combo boxes, which is why the Load handler
    ''' calls it second. An empty SelectedValue makes GetData send the open-range defaults.
    ''' </summary>
    Public Sub ClearField()
        qtxtReportName.Clear()
        qdtpPeriodEnd.ClearDate()
        cboCategoryFrom.SelectedValue = ""
        cboCategoryTo.SelectedValue = ""
        cmbBegLocation.SelectedValue = ""
        cmbEndLocation.SelectedValue = ""
    End Sub

    ''' <summary>
    ''' The header is laid out as job literal (30 characters), 8 spaces, district (2), site (4),
    ''' year (2), a 26-character literal, then the body length, in that order. That order differs
    ''' from the order the variables are declared in. PadLeft only pads, so a longer user value
    ''' shifts every later field.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        Dim district As String
        Dim yearCode As String
        Dim sitNo As String

        district = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        yearCode = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0"c)
        sitNo = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)

        Dim jobFile As String = "FAS120.!PJFAS.!PACT           "
        Dim credentials As String = "USERNAMEPASSWORDACCOUNT1PP"
        Dim reportData As String
        Dim reportDataLen As String

        reportData = frmReport.FAS120.GetData()
        ' Length of the body as four characters. The 48-character body from GetData becomes "0048"
        ' if the helper pads with the given "0" character.
        reportDataLen = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(reportData.Length, 4, "0"c, False)

        msgSend = jobFile + Space(8) + district + sitNo + yearCode + credentials + reportDataLen + reportData

    End Sub

    Private Function GetData() As String

        ' Field widths are 30 + 4 + 4 + 2 + 2 + 6, for 48 characters in all. The receiver depends
        ' on this order and these widths.
        Dim txtSend As New System.Text.StringBuilder(2000)
        With frmReport.FAS120

            txtSend.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtReportName.Text, 30, " "c, True))

            ' With no begin location chosen, "0000" is sent, and with no end location, "9999"
            ' (below). Leaving both combos blank therefore asks for every location, and the
            ' category pair does the same with "00" and "99".
            If .cmbBegLocation.SelectedValue Is Nothing OrElse .cmbBegLocation.SelectedValue.ToString = "" Then
                txtSend.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString("0000", 4, " "c, True))
            Else
                txtSend.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.cmbBegLocation.SelectedValue.ToString, 4, "0"c, False))
            End If

            If .cmbEndLocation.SelectedValue Is Nothing OrElse .cmbEndLocation.SelectedValue.ToString = "" Then
                txtSend.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString("9999", 4, " "c, True))
            Else
                txtSend.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.cmbEndLocation.SelectedValue.ToString, 4, "0"c, False))
            End If

            If .cboCategoryFrom.SelectedValue Is Nothing OrElse .cboCategoryFrom.SelectedValue.ToString = "" Then
                txtSend.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString("00", 2, " "c, True))
            Else
                txtSend.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.cboCategoryFrom.SelectedValue.ToString, 2, "0"c, False))
            End If

            If .cboCategoryTo.SelectedValue Is Nothing OrElse .cboCategoryTo.SelectedValue.ToString = "" Then
                txtSend.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString("99", 2, " "c, True))
            Else
                txtSend.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.cboCategoryTo.SelectedValue.ToString, 2, "0"c, False))
            End If

            ' A cleared date still takes its six characters, as blanks, so the body length stays
            ' fixed.
            If isZeroDate(.qdtpPeriodEnd.DateOnScreen) Then
                txtSend.Append(Space(6))
            Else
                txtSend.Append(getMMDDYYDateFromDate(.qdtpPeriodEnd.DateOnScreen))
            End If

        End With
        Return txtSend.ToString

    End Function
    ''' <summary>
    ''' Accepts only '0' to '9', plus backspace (code 8), which the second test lets through again
    ''' after the first rejected it. No Handles clause is shown, so it must be attached elsewhere.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub ucFAS120_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        LoadRangeDropDowns()
        ClearField()

    End Sub

    Friend Sub LoadRangeDropDowns()
        Dim sortString As String = ""
        Dim orderString As String = ""
        Dim sortFormat As String = ""


        sortString = "Name"
        orderString = " ASC"
        sortFormat = "{0} {1}"

        Try
            ' The format gives "Name  ASC". A failure to sort, such as a missing Name column, is
            ' swallowed and the list is left unsorted.
            EntryPoint._dtFassetSite.DefaultView.Sort = String.Format(sortFormat, sortString, orderString)
        Catch ex As Exception
        End Try

        With Me.cmbBegLocation
            .Clear()
            ' Only the "from" combos get a blank first entry, so choosing nothing maps to the low
            ' default in GetData.
            .AddItem("", "")
            .DataSource = EntryPoint._dtFassetSite
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With

        ' The end combo is bound to a copy of the table, so it gets its own binding position. Two
        ' combos bound to one DataTable would share a currency manager and move together.
        Dim dtActSite As DataTable = EntryPoint._dtFassetSite.Copy

        sortString = "Name"
        orderString = " ASC"
        sortFormat = "{0} {1}"

        Try
            dtActSite.DefaultView.Sort = String.Format(sortFormat, sortString, orderString)
        Catch ex As Exception
        End Try


        With Me.cmbEndLocation
            .Clear()
            .DataSource = dtActSite
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With

        '************GL CATEGORY**************

        sortString = "Name"
        orderString = " ASC"
        sortFormat = "{0} {1}"
        Try
            EntryPoint._dtFassetCategory.DefaultView.Sort = String.Format(sortFormat, sortString, orderString)
        Catch ex As Exception

        End Try

        With Me.cboCategoryFrom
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

        ' A copy of the table, for the same reason as the location pair, so the two category
        ' combos select independently.
        Dim dtActGlCategory As DataTable = EntryPoint._dtFassetCategory.Copy
        sortString = "Name"
        orderString = " ASC"
        sortFormat = "{0} {1}"
        Try
            dtActGlCategory.DefaultView.Sort = String.Format(sortFormat, sortString, orderString)
        Catch ex As Exception

        End Try

        With Me.cboCategoryTo
            .Clear()
            .DataSource = dtActGlCategory
            .ValueMember = "No"
            .DisplayMember = "Name"

            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try

        End With

    End Sub

    ''' <summary>
    ''' Returns Nothing, not an empty array, when no control qualifies. The array grows one slot per
    ''' match through ReDim Preserve. Only direct children of grpGroupBox are checked, and labels
    ''' are skipped even when they are tagged.
    ''' </summary>
    Friend Function GetRequiredFields() As Windows.Forms.Control()
        Dim ctlArray As Windows.Forms.Control() = Nothing
        Dim countRequired As Integer = 0

        For Each ctl As Windows.Forms.Control In grpGroupBox.Controls
            If ctl.Tag IsNot Nothing Then
                If ctl.GetType IsNot GetType(TELTANORSystem.GUI.Controls.TELTANORLabel) Then
                    If ctl.Visible AndAlso ctl.Tag.GetType Is GetType(String) Then
                        If Trim(DirectCast(ctl.Tag, String)) = "R" Then
                            ReDim Preserve ctlArray(countRequired)
                            ctlArray(countRequired) = ctl
                            countRequired += 1
                        End If
                    End If
                End If
            End If
        Next

        Return ctlArray
    End Function

    Private Sub TextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Selects the whole text on entry, so typing replaces the old value. Senders that are not
        ' TELTANORTextBox are ignored.
        Dim txt As TELTANORSystem.GUI.Controls.TELTANORTextBox = TryCast(sender, TELTANORSystem.GUI.Controls.TELTANORTextBox)
        If txt IsNot Nothing Then
            txt.SelectAll()
        End If
    End Sub

End Class
