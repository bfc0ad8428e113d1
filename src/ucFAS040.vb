' Builds the fixed-width request message for the FAS040 report from a user control that collects a
' report name and a begin/end asset-category range. On load the two category combos are bound to
' the sorted category table and the fields are cleared. Send asks the form's FAS040 instance for
' GetData, which packs the name and range into fixed-width fields. Send then puts a header of
' transaction, user and length fields in front of that data. GetRequiredFields lets the caller
' find visible controls tagged "R" in the group box before sending.
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports System.Text
Imports TELTANORSystem.GUI.Controls


Public Class ucFAS040
#Region "Declarations"

#End Region
#Region "Properties"
    ''' <summary>
    ''' Shared so the hosting form can size a slot for the control without creating an instance.
    ''' </summary>
    Public Shared ReadOnly Property MySize As System.Drawing.Size
        Get
            Return New Size(560, 176)

        End Get
    End Property

#End Region

#Region "Public Methods"

    Public Sub ClearField()
        ' reset fields to defaults
        qtxtReportName.Clear()
        cmbBegCategory.SelectedValue = ""
        cmbEndCategory.SelectedValue = ""

    End Sub

    ''' <summary>
    ''' Takes no instance; it always reads the control through frmReport.FAS040, so that form
    ''' instance must exist and hold the user's input.
    ''' </summary>
    Public Shared Sub [Send](ByRef msgSend As String)

        'constuct the message
        Dim sDINo As String = CStr(UserDiNo).PadLeft(2, "0"c)
        Dim sYear As String = CStr(UserYear).PadLeft(2, "0"c)
        ' The message order is DI, site, year, not the declaration order, so the header is 2, then
        ' 4, then 2 characters after the 8 spaces.
        Dim sSite As String = CStr(UserSite).PadLeft(4, "0"c)
        Dim sTran As String = "FAS040.!PJFAS.!PACT           "
        Dim sIUSR As String = "USERNAMEPASSWORDACCOUNT1PP"
        Dim sData As String = frmReport.FAS040.GetData
        ' A four-character, zero-filled length of the data, e.g. 34 characters of data gives
        ' "0034".
        Dim sDATL As String = GetFixedLengthString(sData.Length, 4, "0"c, False)

        'send the message
        msgSend = sTran & Space(8) & sDINo & sSite & sYear & sIUSR & sDATL & sData

    End Sub

    ''' <summary>
    ''' Builds 30 characters of report name plus two 2-character category codes, so the receiver can
    ''' slice the data by fixed positions.
    ''' </summary>
    Private Function GetData() As String

        Dim Data As New Text.StringBuilder(2000)
        With frmReport.FAS040
            Data.Append(GetFixedLengthString(.qtxtReportName.Text, 30, " "c, True))

            ' With no category chosen, the begin code becomes "00" and the end code "99", giving
            ' the widest range.
            If .cmbBegCategory.SelectedValue Is Nothing OrElse .cmbBegCategory.SelectedValue.ToString = "" Then
                Data.Append(GetFixedLengthString("00", 2, " "c, True))
            Else
                ' A chosen code such as "5" is zero-filled to two characters.
                Data.Append(GetFixedLengthString(.cmbBegCategory.SelectedValue.ToString, 2, "0"c, False))
            End If

            If .cmbEndCategory.SelectedValue Is Nothing OrElse .cmbEndCategory.SelectedValue.ToString = "" Then
                Data.Append(GetFixedLengthString("99", 2, " "c, True))
            Else
                Data.Append(GetFixedLengthString(.cmbEndCategory.SelectedValue.ToString, 2, "0"c, False))
            End If

        End With

        Return Data.ToString

    End Function

#End Region
#Region "Events & Private Methods"
    Private Sub NumericKeyPressCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Blocks every key outside '0' to '9'; the next test lets backspace (code 8) through
        ' again.
        If (Asc(e.KeyChar) < 48 Or (Asc(e.KeyChar) > 57)) Then
            e.Handled = True
        End If
        If (Asc(e.KeyChar) = 8) Then
            e.Handled = False
        End If
    End Sub

    Private Sub ucFAS040_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' The combos must be bound before ClearField resets their selections.
        LoadRangeDropDowns()
        ClearField()
    End Sub

    Friend Sub LoadRangeDropDowns()

        Dim strsort As String = ""
        Dim strdsort As String = ""
        Dim strformatsort As String = ""
        '#FAS 12/03/2021 REQ-1254 change to begin category sort.
        strsort = "Name"
        strdsort = " ASC"
        ' With " ASC" already holding a leading space, this gives "Name  ASC".
        strformatsort = "{0} {1}"

        Try
            EntryPoint._dtFassetCategory.DefaultView.Sort = String.Format(strformatsort, strsort, strdsort)

        Catch ex As Exception

        End Try
        With cmbBegCategory
            .DataSource = EntryPoint._dtFassetCategory
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try

        End With

        Dim dtASC As DataTable
        ' Binding the end combo to a copy gives it its own currency position, so picking a begin
        ' category does not move the end selection.
        dtASC = EntryPoint._dtFassetCategory.Copy
        '#FAS 12/03/2021 REQ-1254 change to end category sort.
        strsort = "Name"
        strdsort = " ASC"
        strformatsort = "{0} {1}"

        Try
            dtASC.DefaultView.Sort = String.Format(strformatsort, strsort, strdsort)

        Catch ex As Exception

        End Try
        With cmbEndCategory
            .Clear()
            .DataSource = dtASC
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                ' Setting index 0 throws on an empty table; the error is swallowed so loading goes
                ' on.
                .SelectedIndex = 0
            Catch ex As Exception
            End Try

        End With

    End Sub

    Friend Function GetRequiredFields() As Control()

        ' Stays Nothing, not an empty array, when no control is tagged as required.
        Dim ControlsInError() As Control = Nothing
        Dim i As Integer

        For Each ctl As Control In grpGroupBox.Controls

            If ctl.Tag IsNot Nothing AndAlso
               ctl.GetType IsNot GetType(TELTANORLabel) AndAlso
               ctl.Visible AndAlso
               ctl.Tag.GetType Is GetType(String) AndAlso
               Trim(CType(ctl.Tag, String)) = "R" Then

                ' The array grows by one slot for each required control found.
                ReDim Preserve ControlsInError(i)
                ControlsInError(i) = ctl
                i += 1

            End If

        Next

        Return ControlsInError

    End Function

    Private Sub TextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim box As TELTANORSystem.GUI.Controls.TELTANORTextBox = TryCast(sender, TELTANORSystem.GUI.Controls.TELTANORTextBox)
        If box IsNot Nothing Then
            ' Selecting all text on entry means typing replaces the old value.
            box.SelectAll()
        End If

    End Sub

#End Region
End Class
