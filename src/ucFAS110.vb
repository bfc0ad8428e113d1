' Builds the fixed-width request for the FAS110 report from this control's range inputs, and sets
' those inputs up when the control loads. Send takes the user's district, year and site from
' TELTANORClass. It then calls GetData on the frmReport.FAS110 instance, which packs the report
' name, project range, location range and date range into fixed-width fields. Send puts a header
' in front that carries the length of that data. On load, the two location combos are filled from
' _dtFassetSite before ClearField blanks every input, and GetRequiredFields collects the visible
' controls in grpGroupBox whose Tag is "R".
Imports System.Data.SqlClient
Imports System.Data
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Public Class ucFAS110

#Region "Member Variables"

#End Region

#Region "Public properties and Methods"

    ''' <summary>
    ''' Shared, so the size can be read without an instance.
    ''' </summary>
    Public Shared ReadOnly Property MySize() As Size
        Get
            Return New Size(543, 168)
        End Get
    End Property

    ''' <summary>
    ''' Resets every input. The combos get an empty SelectedValue, which GetData later sends as the
    ''' open range 0000 to 9999.
    ''' </summary>
    Public Sub ClearField()
        Me.qtxtReportName.Clear()
        Me.qtxtBegProject.Clear()
        Me.qtxtEndProject.Clear()
        Me.cmbBegLocation.SelectedValue = ""
        Me.cmbEndLocation.SelectedValue = ""
        qdtpDateFrom.ClearDate()
        qdtpDateTo.ClearDate()
    End Sub

    Public Shared Sub Send(ByRef msgSend As String)
        ' Each user value is left-padded with zeros, so a district of "5" becomes "05" and a site
        ' of "12" becomes "0012".
        Dim district As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim yearCode As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim site As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim jobFile As String = "FAS110.!PJFAS.!PACT           "
        Dim credentials As String = "USERNAMEPASSWORDACCOUNT1PP"

        ' GetData reads the frmReport.FAS110 instance, so that form must hold the filled-in values
        ' when Send is called.
        Dim data As String = frmReport.FAS110.GetData()

        ' Example: when each GetData field comes out at its requested width, the data is
        ' 30+8+8+4+4+6+6 = 66 characters and this field reads "0066".
        Dim strLength As String = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(data.Length, 4, "0"c, False)

        ' The request is laid out as the job file, eight spaces, district (2), site (4), year (2),
        ' credentials, a four-character length of the data part, then the data.
        msgSend = jobFile & Space(8) & district & site & yearCode & credentials & strLength & data
    End Sub

#End Region

#Region "Private properties and methods"
    Private Function GetData() As String
        Dim sb As New Text.StringBuilder(2000)

        With frmReport.FAS110

            sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtReportName.Text, 30, " "c, True))
            ' An empty project bound is sent as eight spaces rather than being passed to the
            ' padding helper.
            If .qtxtBegProject.Text.Length = 0 Then
                sb.Append(Space(8))
            Else
                sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtBegProject.Text, 8, " "c, False))
            End If

            If .qtxtEndProject.Text.Length = 0 Then
                sb.Append(Space(8))
            Else
                sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtEndProject.Text, 8, " "c, False))
            End If

            ' No chosen beginning location means the lowest code, "0000".
            If .cmbBegLocation.SelectedValue Is Nothing OrElse .cmbBegLocation.SelectedValue.ToString = "" Then
                sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString("0000", 4, " "c, True))
            Else
                sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.cmbBegLocation.SelectedValue.ToString, 4, "0"c, False))

            End If

            ' No chosen ending location means the highest code, "9999", so two empty combos cover
            ' every location.
            If .cmbEndLocation.SelectedValue Is Nothing OrElse .cmbEndLocation.SelectedValue.ToString = "" Then
                sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString("9999", 4, " "c, True))
            Else
                ' Short ending codes are padded with 0, as the beginning ones are.
                sb.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.cmbEndLocation.SelectedValue.ToString, 4, "0"c, False))

            End If

            ' A cleared date is sent as six spaces; otherwise the helper's MMDDYY text is
            ' appended.
            If isZeroDate(.qdtpDateFrom.DateOnScreen) Then
                sb.Append(Space(6))
            Else
                sb.Append(getMMDDYYDateFromDate(.qdtpDateFrom.DateOnScreen))
            End If

            If isZeroDate(.qdtpDateTo.DateOnScreen) Then
                sb.Append(Space(6))
            Else
                sb.Append(getMMDDYYDateFromDate(.qdtpDateTo.DateOnScreen))
            End If

        End With
        Return sb.ToString
    End Function

    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Blocks any key outside the digits 0-9 (codes 48 to 57); the second test lets backspace
        ' (code 8) through so an entry can still be edited.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then e.Handled = False
    End Sub

#End Region

#Region "Private Event Handlers"

    Private Sub ucFAS110_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The lists are bound first so that ClearField's blank selections apply to populated
        ' combos.
        LoadRangeDropDowns()
        ClearField()

    End Sub

    Friend Sub LoadRangeDropDowns()
        Dim sortKey As String = ""
        Dim sortOrder As String = ""
        Dim sortStr As String = ""

        sortKey = "Name"
        sortOrder = " ASC"
        sortStr = "{0} {1}"
        ' Sorts the view by Name ascending; any failure, such as a missing Name column, is ignored
        ' and the rows keep their table order.
        Try
            _dtFassetSite.DefaultView.Sort = String.Format(sortStr, sortKey, sortOrder)
        Catch ex As Exception

        End Try

        With cmbBegLocation
            .Clear()
            .AddItem("", "")
            .DataSource = _dtFassetSite
            .ValueMember = "No"
            .DisplayMember = "Name"
            ' Swallows the error raised when index 0 cannot be selected, such as when the list is
            ' empty.
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try


        End With

        ' The ending combo binds to a copy so it does not share a binding position with the
        ' beginning combo, which lets the two selections differ.
        Dim tempDT As DataTable = _dtFassetSite.Copy

        sortKey = "Name"
        sortOrder = " ASC"
        sortStr = "{0} {1}"
        Try
            tempDT.DefaultView.Sort = String.Format(sortStr, sortKey, sortOrder)
        Catch ex As Exception

        End Try

        With cmbEndLocation
            .Clear()
            .DataSource = tempDT
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try

        End With

    End Sub

    Friend Function GetRequiredFields() As Control()
        ' Stays Nothing when no control qualifies, so callers get Nothing rather than an empty
        ' array.
        Dim requiredFields() As Control = Nothing
        Dim Counter As Integer = 0
        For Each ctl As Control In grpGroupBox.Controls
            If ctl.Tag IsNot Nothing AndAlso ctl.GetType IsNot GetType(TELTANORSystem.GUI.Controls.TELTANORLabel) AndAlso ctl.Visible Then
                If ctl.Tag.GetType Is GetType(String) Then ' Include Tag (R or N)
                    ' Only a string Tag that trims to "R" counts; the array grows by one per match
                    ' and keeps the order of the Controls collection.
                    If Trim(ctl.Tag) = "R" Then
                        ReDim Preserve requiredFields(Counter)
                        requiredFields(Counter) = ctl
                        Counter += 1
                    End If
                End If
            End If
        Next
        Return requiredFields
    End Function

    Private Sub TextBox_Enter(sender As Object, e As EventArgs)

        Dim txtBox As TELTANORSystem.GUI.Controls.TELTANORTextBox = TryCast(sender, TELTANORSystem.GUI.Controls.TELTANORTextBox)
        If txtBox IsNot Nothing Then
            ' Selecting all text on entry lets typing replace the whole value.
            txtBox.SelectAll()
        End If
    End Sub

    Private Sub qtxtBegProject_Validated(sender As Object, e As EventArgs) Handles qtxtBegProject.Validated
        ' Numeric entries are zero-filled to eight characters, so "123" becomes "00000123"; text
        ' that is not numeric is left as typed.
        If IsNumeric(qtxtBegProject.Text) Then qtxtBegProject.Text = qtxtBegProject.Text.PadLeft(8, "0")
    End Sub

    Private Sub qtxtEndProject_Validated(sender As Object, e As EventArgs) Handles qtxtEndProject.Validated
        If IsNumeric(qtxtEndProject.Text) Then qtxtEndProject.Text = qtxtEndProject.Text.PadLeft(8, "0")
    End Sub

#End Region

End Class
