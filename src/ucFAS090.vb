' Report-range entry panel that collects a report name, a beginning and ending asset category and
' an acquired-date range, and turns them into a fixed-width request message. On load the category
' lists are bound and all fields are cleared. GetData packs the current entries of the
' frmReport.FAS090 instance into a 54-character record: 30 for the name, 2 and 2 for the
' categories, and 10 and 10 for the dates. Send then puts a header and a four-digit length in
' front of that record.
Option Explicit On
Option Strict On

Imports QSSSystem.QSSNetBase
Imports QSSSystem.QSSNetBase.QSSClass
Imports QSSSystem.QSSNetBase.CoreRoutines

Public Class ucFAS090

    ''' <summary>
    ''' Fixed panel size, exposed as Shared so a host can size a container without creating an
    ''' instance.
    ''' </summary>
    Public Shared ReadOnly Property MySize() As Size
        Get
            Return New Size(543, 168)
        End Get
    End Property

    Public Sub ClearField()

        Me.qtxtReportName.Clear()
        ' Setting an empty SelectedValue leaves the bound combos with no selection, so GetData
        ' falls back to its default category codes.
        Me.cmbBegCategory.SelectedValue = ""
        Me.cmbEndCategory.SelectedValue = ""
        Me.qdtpDateFrom.ClearDate()
        Me.qdtpDateTo.ClearDate()
    End Sub

    Public Shared Sub Send(ByRef msgSend As String)
        Const PROGRAM_ID As String = "FAS090.!PJFAS.!PACT           "
        Const CREDENTIALS As String = "USERNAMEPASSWORDACCOUNT1PP"
        ' PadLeft adds leading zeros, so a district of "7" becomes "07" and a site of "12" becomes
        ' "0012"; longer values are left unchanged and would shift later fields.
        Dim district As String = UserDiNo.PadLeft(2, "0"c)
        Dim sYear As String = UserYear.PadLeft(2, "0"c)
        Dim sSite As String = UserSite.PadLeft(4, "0"c)
        Dim strTranData As String = frmReport.FAS090.GetData
        ' Length of the data, zero-filled to four characters; the 54-character record gives 0054.
        Dim strTranDataLn As String = GetFixedLengthString(strTranData.Length, 4, "0"c, False)

        ' Layout: program ID, 8 blanks, district (2), site (4), year (2), then the credentials, a
        ' 4-digit data length and the data. Site comes before year here, unlike the order the
        ' values are built above.
        msgSend = PROGRAM_ID & Space(8) & district & sSite & sYear & CREDENTIALS & strTranDataLn & strTranData
    End Sub

    ''' <summary>
    ''' Every branch appends a fixed width, so field positions stay the same whether or not the user
    ''' filled them.
    ''' </summary>
    Private Function GetData() As String
        Dim strData As New System.Text.StringBuilder(2000)

        With frmReport.FAS090
            strData.Append(GetFixedLengthString(.qtxtReportName.Text, 30, " "c, True))

            ' With no beginning category chosen, the literal "00" is sent; otherwise the selected
            ' value is filled with "0" to two characters.
            If .cmbBegCategory.SelectedValue Is Nothing OrElse _
            (.cmbBegCategory.SelectedValue.ToString = "") Then
                strData.Append(GetFixedLengthString("00", 2, " "c, True))
            Else
                strData.Append(GetFixedLengthString(.cmbBegCategory.SelectedValue.ToString, 2, "0"c, False))
            End If

            '***********************************
            ' Ending Category
            '***********************************
            If .cmbEndCategory.SelectedValue Is Nothing OrElse _
               (.cmbEndCategory.SelectedValue.ToString = "") Then
                ' With no ending category chosen, the literal "99" is sent.
                strData.Append(GetFixedLengthString("99", 2, " "c, True))
            Else
                strData.Append(GetFixedLengthString(.cmbEndCategory.SelectedValue.ToString, 2, "0"c, False))
            End If

            ' Acquired Date From 
            If isZeroDate(.qdtpDateFrom.DateOnScreen) Then
                strData.Append(Space(10))
            Else
                ' Two leading blanks plus an eight-character MMDDYYYY date fill the same 10
                ' columns as an empty date.
                strData.Append(Space(2))
                strData.Append(getMMDDYYYYDateFromDate(.qdtpDateFrom.DateOnScreen))
            End If

            ' Acquired Date To 
            If isZeroDate(.qdtpDateTo.DateOnScreen) Then
                strData.Append(Space(10))
            Else
                strData.Append(Space(2))
                strData.Append(getMMDDYYYYDateFromDate(.qdtpDateTo.DateOnScreen))
            End If
        End With

        Return strData.ToString()
    End Function

    Private Sub NumericKeyPressCheck(ByVal sender As Object, _
                                    ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Character codes 48 to 57 are the digits 0 to 9; anything else is swallowed.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        ' Backspace (code 8) is let through after the digit test, so digits can still be erased.
        If Asc(e.KeyChar) = 8 Then e.Handled = False
    End Sub

    Private Sub ucFAS090_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadRangeDropDowns()
        ' Clearing runs after binding, which undoes the index-0 selection made while loading.
        ClearField()
    End Sub

    Friend Sub LoadRangeDropDowns()
        With Me
            Dim strCol As String = ""
            Dim strSort As String = ""
            Dim strExp As String = ""
            Dim fc_dt As DataTable

            ' Beginning Category
            strCol = "Name"
            strSort = " ASC"
            strExp = "{0} {1}"
            Try
                ' A failure while sorting or selecting is swallowed, leaving the list unsorted or
                ' without a selection.
                EntryPoint._dtFassetCategory.DefaultView.Sort = _
                   String.Format(strExp, strCol, strSort)
            Catch ex As Exception
            End Try

            With Me.cmbBegCategory
                .DataSource = EntryPoint._dtFassetCategory
                .ValueMember = "No"
                .DisplayMember = "Name"
                Try
                    .SelectedIndex = 0
                Catch ex As Exception

                End Try
            End With

            ' The ending list binds to a copy, so its selection is not tied to the beginning
            ' list's binding position. The copy is sorted again below.
            fc_dt = EntryPoint._dtFassetCategory.Copy

            ' Ending Category
            strCol = "Name"
            strSort = " ASC"
            strExp = "{0} {1}"
            Try
                fc_dt.DefaultView.Sort = _
                   String.Format(strExp, strCol, strSort)
            Catch ex As Exception
            End Try

            With Me.cmbEndCategory
                .Clear()
                .DataSource = fc_dt
                .ValueMember = "No"
                .DisplayMember = "Name"
                Try
                    .SelectedIndex = 0
                Catch ex As Exception

                End Try
            End With
        End With
    End Sub
    
    ''' <summary>
    ''' Collects the visible, non-label direct children of the group box whose Tag, trimmed, is the
    ''' string "R". Returns Nothing when none match.
    ''' </summary>
    Friend Function GetRequiredFields() As Control()
        Dim arrFields() As Control = Nothing
        Dim iCount As Integer = 0
        Dim ctlField As Control

        For Each ctlField In Me.grpGroupBox.Controls
            If ctlField.Tag IsNot Nothing AndAlso Not ctlField.GetType Is GetType(QSSSystem.GUI.Controls.QSSLabel) Then
                If ctlField.Visible AndAlso ctlField.Tag.GetType Is GetType(String) Then
                    If Trim(CStr(ctlField.Tag)) = "R" Then
                        ' The array grows by one slot for each match, so its length equals the
                        ' number of required fields found.
                        ReDim Preserve arrFields(iCount)
                        arrFields(iCount) = ctlField
                        iCount = iCount + 1
                    End If
                End If
            End If
        Next ctlField
        GetRequiredFields = arrFields
    End Function

    ''' <summary>
    ''' Selects the whole text when a QSSTextBox gains focus; other senders are ignored.
    ''' </summary>
    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim txt As QSSSystem.GUI.Controls.QSSTextBox = TryCast(sender, QSSSystem.GUI.Controls.QSSTextBox)
        If txt IsNot Nothing Then
            txt.SelectAll()
        End If
    End Sub

End Class
