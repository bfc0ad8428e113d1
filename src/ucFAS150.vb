' Collects the parameters for one report and turns them into a fixed-position request message. On
' load, the range drop-downs are bound to the shared site and category tables and the fields are
' reset. Send then reads the instance hosted on frmReport.FAS150 and calls GetData on it to build
' the body. It puts the user's district, site and year, a fixed job name, a security block and a
' four-character body length in front of that body. GetRequiredFields lets the host form find
' which visible inputs must be filled before sending.
Imports QSSSystem.QSSNetBase.QSSClass
Imports QSSSystem.GUI.Controls
Imports QSSSystem.QSSNetBase
Imports QSSSystem.ConstantsAndStructures.QSSEnumerations
Imports QSSSystem.GUI

Public Class ucFAS150

#Region " Properties "
    ''' <summary>
    ''' Backing table for the Yes/No sort combo, filled in LoadRangeDropDowns.
    ''' </summary>
    Private dtSort As New DataTable("dtSort")

    Public Shared ReadOnly Property MySize() As Size
        Get
            Return New Size(612, 288)
        End Get
    End Property

#End Region

#Region "Public Methods"
    Public Sub ClearField()

        ' Clear out the text box and combo box values

        qtxtReportName.Clear()
        qtxtReplacementYear.Clear()

        ' "Y" makes the report print ordered by location by default; GetData sends this value as a
        ' single character.
        qcmbSort.SelectedValue = "Y"

        ' An empty value makes GetData send the open bound of its range ("0000"/"9999" for
        ' locations, "00"/"99" for categories), so clearing means "all".
        cmbBegCategory.SelectedValue = ""
        cmbEndCategory.SelectedValue = ""
        cmbBegLocation.SelectedValue = ""
        cmbEndLocation.SelectedValue = ""

    End Sub
    ''' <summary>
    ''' Shared, so it works through the form's FAS150 instance rather than Me, and returns the
    ''' finished message through the ByRef argument.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        ' Define the fixed portions of the message to be sent

        Dim district As String = QSSClass.UserDiNo.PadLeft(2, "0"c)
        Dim strYear As String = QSSClass.UserYear.PadLeft(2, "0"c)
        Dim strSite As String = QSSClass.UserSite.PadLeft(4, "0"c)

        Dim jobFile As String = "FAS150.!PJFAS.!PACT           "
        Dim strSecurity As String = "USERNAMEPASSWORDACCOUNT1PP"

        Dim strScreenData As String = frmReport.FAS150.GetData()
        ' The body length as a four-character zero-filled string.
        Dim dataLength As String = GetFixedLengthString(strScreenData.Length, 4, "0"c, False)

        ' Layout: job file, eight spaces, district, site, year, security block, four-character
        ' length, then the screen data. PadLeft only pads and never truncates, so a longer
        ' district, site or year value widens the message and shifts every later field.
        msgSend = jobFile & Space(8) & district & strSite & strYear & strSecurity & dataLength & strScreenData

    End Sub
    ''' <summary>
    ''' Fields are appended in a fixed order and width that the receiving job expects. They are the
    ''' report name (30 characters), the fiscal year, a one-character sort flag, the begin and end
    ''' location (4 each) and the begin and end category (2 each). Reordering or resizing any of
    ''' them shifts every field after it.
    ''' </summary>
    Private Function GetData() As String

        Dim sb As New System.Text.StringBuilder(2000)

        With frmReport.FAS150

            sb.Append(GetFixedLengthString(.qtxtReportName.Text, 30, " "c, True))                                                           ' Report Name
            ' A blank replacement year falls back to the logged-in user's year.
            If .qtxtReplacementYear.Text Is Nothing OrElse .qtxtReplacementYear.Text.Length = 0 Then
                sb.Append(getFullYear(UserYear))                                       ' Fiscal Year
            Else
                sb.Append(getFullYear(.qtxtReplacementYear.Text))                                       ' Fiscal Year
            End If
            sb.Append(.qcmbSort.SelectedValue.ToString)                                                                             ' Print ordered by Location?

            ' With nothing chosen, the range covers everything: begin "0000" and end "9999". A
            ' chosen site number is zero-filled to four characters instead.
            If .cmbBegLocation.SelectedValue Is Nothing OrElse .cmbBegLocation.SelectedValue.ToString = "" Then                     ' Beginning Location
                sb.Append(GetFixedLengthString("0000", 4, " "c, True))
            Else
                sb.Append(GetFixedLengthString(.cmbBegLocation.SelectedValue.ToString, 4, "0"c, False))
            End If

            If .cmbEndLocation.SelectedValue Is Nothing OrElse .cmbEndLocation.SelectedValue.ToString = "" Then                     ' Ending Location
                sb.Append(GetFixedLengthString("9999", 4, " "c, True))
            Else
                sb.Append(GetFixedLengthString(.cmbEndLocation.SelectedValue.ToString, 4, "0"c, False))
            End If

            ' Categories follow the same pattern at two characters, defaulting to "00" through
            ' "99".
            If .cmbBegCategory.SelectedValue Is Nothing OrElse .cmbBegCategory.SelectedValue.ToString = "" Then                     ' Beginning Category
                sb.Append(GetFixedLengthString("00", 2, " "c, True))
            Else
                sb.Append(GetFixedLengthString(.cmbBegCategory.SelectedValue.ToString, 2, "0"c, False))
            End If

            If .cmbEndCategory.SelectedValue Is Nothing OrElse .cmbEndCategory.SelectedValue.ToString = "" Then                     ' Ending Category
                sb.Append(GetFixedLengthString("99", 2, " "c, True))
            Else
                sb.Append(GetFixedLengthString(.cmbEndCategory.SelectedValue.ToString, 2, "0"c, False))
            End If

        End With

        ' Return the string

        Return (sb.ToString)

    End Function
    ''' <summary>
    ''' Lets only digits through. A key outside ASCII 48–57, such as "a" (97), is marked handled and
    ''' swallowed. Backspace (8) is then re-enabled by setting Handled back to False.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        If Not (Asc(e.KeyChar) >= 48 And Asc(e.KeyChar) <= 57) Then
            e.Handled = True
        End If

        ' Allow backspace, but handle at this level (don't pass it on to the textbox)

        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If

    End Sub

    Private Sub ucFAS150_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The drop-downs must be bound before ClearField assigns SelectedValue, or those
        ' assignments have no list to match against.
        LoadRangeDropDowns()
        ClearField()
    End Sub

    Friend Sub LoadRangeDropDowns()

        Dim sortField As String = ""
        Dim sortDirection As String = ""
        Dim sortString As String = ""

        ' Begin Location

        sortField = "Name"
        sortDirection = " ASC"
        sortString = "{0} {1}"

        Try
            ' Sort failures, such as a missing Name column, are swallowed so the combo still binds
            ' unsorted.
            _dtFassetSite.DefaultView.Sort = String.Format(sortString, sortField, sortDirection)
        Catch ex As Exception
        End Try

        With cmbBegLocation

            .Clear()
            .AddItem("", "")
            .DataSource = _dtFassetSite
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                ' Setting index 0 throws on an empty list; the empty catch leaves the combo with
                ' no selection.
                .SelectedIndex = 0
            Catch ex As Exception
            End Try

        End With

        ' End Location

        Dim dt As DataTable = _dtFassetSite.Copy()

        sortField = "Name"
        sortDirection = " ASC"
        sortString = "{0} {1}"

        Try
            dt.DefaultView.Sort = String.Format(sortString, sortField, sortDirection)
        Catch ex As Exception
        End Try

        With cmbEndLocation
            .Clear()
            .DataSource = dt
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With

        ' Beginning Category

        sortField = "Name"
        sortDirection = " ASC"
        sortString = "{0} {1}"

        Try
            _dtFassetCategory.DefaultView.Sort = String.Format(sortString, sortField, sortDirection)
        Catch ex As Exception
        End Try

        With cmbBegCategory

            .DataSource = _dtFassetCategory
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception
            End Try

        End With

        ' End Category

        Dim dt2 As DataTable = _dtFassetCategory.Copy()

        sortField = "Name"
        sortDirection = " ASC"
        sortString = "{0} {1}"

        Try
            dt2.DefaultView.Sort = String.Format(sortString, sortField, sortDirection)
        Catch ex As Exception
        End Try

        With cmbEndCategory
            .Clear()
            .DataSource = dt2
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With

        ' Selection Range
        With dtSort
            .Clear()
            .Columns.Add("Value")
            .Columns.Add("Description")

            ' Two rows, Y/Yes and N/No; the Value column is what GetData sends.
            Dim dr As DataRow = .NewRow
            dr.Item("Value") = "Y"
            dr.Item("Description") = "Yes"
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Value") = "N"
            dr.Item("Description") = "No"
            .Rows.Add(dr)
        End With


        With qcmbSort
            .DataSource = dtSort
            .ValueMember = "Value"
            .DisplayMember = "Description"
            .SelectedValue = "Y"
        End With
    End Sub

    ''' <summary>
    ''' Returns Nothing, not an empty array, when no control qualifies, so callers must test for
    ''' Nothing.
    ''' </summary>
    Friend Function GetRequiredFields() As Windows.Forms.Control()

        Const KEY_TAG As String = "R"

        ' Build an array of the required fields in this control (found by tag)
        Dim aryRequiredFields() As Control = Nothing

        Dim intFieldLocation As Integer = 0
        ' Only direct children of grpGroupBox are scanned. Nested controls, labels, hidden
        ' controls and controls whose Tag is not the string "R" (after trimming) are skipped.
        For Each ctl As Control In grpGroupBox.Controls
            If Not ctl.Tag Is Nothing AndAlso Not ctl.GetType Is GetType(QSSSystem.GUI.Controls.QSSLabel) Then
                If ctl.Visible Then
                    If ctl.Tag.GetType Is GetType(String) Then
                        If Not Trim(CStr(ctl.Tag)) = KEY_TAG Then
                            Continue For
                        End If
                    Else
                        Continue For
                    End If
                    ' The array grows by one element per match, keeping earlier entries in their
                    ' original control order.
                    ReDim Preserve aryRequiredFields(intFieldLocation)
                    aryRequiredFields(intFieldLocation) = ctl
                    intFieldLocation += 1
                End If
            End If
        Next

        Return aryRequiredFields

    End Function

#End Region


#Region "Private Methods"

    ''' <summary>
    ''' Selecting all on entry means typing replaces the old value instead of appending to it.
    ''' </summary>
    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim txtBox As QSSTextBox = TryCast(sender, QSSTextBox)
        If Not txtBox Is Nothing Then
            txtBox.SelectAll()
        End If
    End Sub

#End Region


End Class
