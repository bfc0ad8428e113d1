' Builds the fixed-width request for this report: GetData turns the on-screen range fields into
' one data block, and the shared Send method prefixes it with the job name, the user's district,
' site and year, and the data length. Load binds both location lists to the site table and then
' resets the fields, so the blank begin entry exists before ClearField selects it.
' GetRequiredFields and the key and focus handlers support entry and validation on the form.
Imports System.Text
Public Class ucFAS130
    ''' <summary>
    '''  Get the predefined size of the control
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared ReadOnly Property MySize() As System.Drawing.Size
        Get
            Return New System.Drawing.Size(603, 214)
        End Get
    End Property
    ''' <summary>
    ''' The empty SelectedValue matches the blank item added only to the begin list; GetData sends
    ''' any empty location as its open-range default.
    ''' </summary>
    Public Sub ClearField()
        qtxtReportName.Clear()
        cmbBegLocation.SelectedValue = ""
        cmbEndLocation.SelectedValue = ""
        qtxtBegBuilding.Clear()
        qtxtEndBuilding.Clear()
    End Sub
    Public Shared Sub Send(ByRef msgSend As String)
        Dim sDiNo, sYear, sSite As String

        ' PadLeft only widens, so a user district of "7" becomes "07", while a value already
        ' longer than the width is kept whole and lengthens the message.
        sDiNo = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        sYear = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0"c)
        sSite = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)

        Dim jobFile, credentials, PostYear, DataLength, sData As String

        jobFile = frmReport.ReportSelection + ".!PJFAS.!PACT           "
        credentials = "USERNAMEPASSWORDACCOUNT1PP"
        ' Reads the shared frmReport.FAS130 instance, not a caller-supplied control, so the values
        ' sent are whatever that form currently shows.
        sData = frmReport.FAS130.GetData()
        ' The length is that of the data block only and is formatted to four characters with '0'
        ' fill, so the header lets the receiver find where the data ends.
        DataLength = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(sData.Length, 4, "0"c, False)

        ' Layout is job file name, 8 spaces, district (2), site (4), year (2), credentials, data
        ' length (4), then the data. Changing any width or the order shifts every later field.
        msgSend = jobFile + Space(8) + sDiNo + sSite + sYear + credentials + DataLength + sData
    End Sub

    ''' <summary>
    ''' Requests fields at widths of 30, 4, 4, 8 and 8 (54 in total) in the same order every time,
    ''' so each value has a fixed position.
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New System.Text.StringBuilder(2000)
        With frmReport.FAS130

            sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtReportName.Text, 30, " "c, True))

            ' A missing or blank begin location becomes "0000" and a blank end becomes "9999", so
            ' an unset bound means the full range rather than an empty field.
            If .cmbBegLocation.SelectedValue Is Nothing OrElse .cmbBegLocation.SelectedValue.ToString = "" Then
                sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString("0000", 4, " "c, True))
            Else
                sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.cmbBegLocation.SelectedValue.ToString, 4, "0"c, False))
            End If
            If .cmbEndLocation.SelectedValue Is Nothing OrElse .cmbEndLocation.SelectedValue.ToString = "" Then
                sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString("9999", 4, " "c, True))
            Else
                ' The end value is padded with '0' like the begin value, so a short code
                ' keeps the value that was chosen.
                sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.cmbEndLocation.SelectedValue.ToString, 4, "0"c, False))
            End If

            sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtBegBuilding.Text, 8, " "c, True))
            sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtEndBuilding.Text, 8, " "c, True))

        End With
        Return sb.ToString

    End Function
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        ' Only the codes 48 to 57 ('0' to '9') pass. Backspace (8) is let through afterwards so
        ' digits can still be deleted.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If

    End Sub
    Private Sub ucFAS130_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        LoadRangeDropDowns()
        ClearField()
    End Sub

    Friend Sub LoadRangeDropDowns()
        Dim dt As DataTable
        Dim cSortExpressionField As String = ""
        Dim cSortExpressionOrder As String = ""
        Dim SortExpression As String = ""
        cSortExpressionField = "Name"
        cSortExpressionOrder = " ASC"
        SortExpression = "{0} {1}"

        Try
            ' The sort is built as "Name" plus " ASC", which orders the list by site name.
            EntryPoint._dtFassetSite.DefaultView.Sort = String.Format(SortExpression, cSortExpressionField, cSortExpressionOrder)
        Catch ex As Exception

        End Try

        With cmbBegLocation
            .Clear()
            ' The blank item is added before binding and only to the begin list.
            .AddItem("", "")
            .DataSource = EntryPoint._dtFassetSite
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        ' The end list is bound to a copy with its own sorted view, so the two lists do not share
        ' one data source.
        dt = EntryPoint._dtFassetSite.Copy()
        cSortExpressionField = "Name"
        cSortExpressionOrder = " ASC"
        SortExpression = "{0} {1}"

        Try
            dt.DefaultView.Sort = String.Format(SortExpression, cSortExpressionField, cSortExpressionOrder)
        Catch ex As Exception

        End Try
        With cmbEndLocation
            .Clear()
            .DataSource = (dt)
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With
    End Sub
    Friend Function GetRequiredFields() As Control()
        Dim afields() As Control = Nothing

        Dim counter As Integer = 0
        ' Checks only the direct children of grpGroupBox. Labels, hidden controls and tags that
        ' are not strings are skipped.
        For Each ctl As Control In Me.grpGroupBox.Controls
            If Not ctl.Tag Is Nothing AndAlso ctl.GetType IsNot GetType(TELTANORSystem.GUI.Controls.TELTANORLabel) AndAlso ctl.Visible Then 'Ignore labels
                If ctl.Tag.GetType Is GetType(String) Then

                    'if a control's tag is R, it is tagged as required 
                    If Trim(CStr(ctl.Tag)) = "R" Then

                        ' The array grows by one slot for each match, and it stays Nothing when no
                        ' control is tagged "R", so callers must handle Nothing.
                        ReDim Preserve afields(counter)
                        afields(counter) = ctl
                        counter += 1
                    End If
                End If
            End If
        Next
        Return afields
    End Function
    Private Sub TextBox_Enter(sender As System.Object, e As System.EventArgs)

        ' TryCast yields Nothing for any other sender type, so the selection step is skipped
        ' instead of failing.
        Dim currentTextBox As TELTANORSystem.GUI.Controls.TELTANORTextBox = TryCast(sender, TELTANORSystem.GUI.Controls.TELTANORTextBox)

        'Select all the text in the current text box
        If currentTextBox IsNot Nothing Then
            currentTextBox.SelectAll()
        End If

    End Sub
End Class
