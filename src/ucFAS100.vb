Imports TELTANORSystem
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports System.Text
Imports TELTANORSystem.Gui.Controls
Public Class ucFAS100
    Private dtSort As New DataTable("dtSort")
    ''' <summary>Gets the fixed size of this usercontrol. </summary>
    ''' <value>Fixed-Size</value>
    ''' <remarks>Implicit Use by I_UserControl Interface </remarks>
    Public Shared ReadOnly Property MySize() As Size
        Get
            ' Must match the 598 x 349 size set in the designer.
            Return New Size(598, 349)
        End Get
    End Property

    ''' <summary>
    ''' Clears all the fields
    ''' </summary>
    ''' <remarks>Implicit Use by I_UserControl Interface </remarks> 
    Public Sub ClearField()
        qtxtReportName.Clear()
        qtxtBegTag.Clear()
        qtxtEndTag.Clear()
        cmbDetailSort.SelectedValue = 1
        qdtpDateFrom.ClearDate()
        qdtpDateTo.ClearDate()
        cboCategoryFrom.SelectedValue = ""
        cboCategoryTo.SelectedValue = ""
        cmbBegLocation.SelectedValue = ""
        cmbEndLocation.SelectedValue = ""
    End Sub
    ''' <summary>Builds the entire outgoing message. </summary>
    ''' <param name="msgSend">Contains the results of the outgoing message. </param>
    ''' <remarks>Implicit Use by I_BaseForm Interface - BO_FrmReports</remarks>
    Public Shared Sub Send(ByRef msgSend As String)

        Dim district As String = TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim yearCode As String = TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim SiteNo As String = TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim jobFile As String = "FAS100.!PJFAS.!PACT           "
        ''Actual Commands Sent to STRUCT on the Mainframe
        Dim credentials As String = "USERNAMEPASSWORDACCOUNT1PP"
        ' Send is Shared, so the data is read from the frmReport.FAS100 instance, not from any
        ' other ucFAS100.
        Dim Data As String = frmReport.FAS100.GetData
        ' Four digits of length, so the data fits only while it stays under 10000 characters; with
        ' every field filled it is 75.
        Dim dataLen As String = TELTANORNetBase.CoreRoutines.GetFixedLengthString(Data.Length, 4, "0"c, False)
        ' Header order is job file name, 8 spaces, district, site, year, credentials, 4-digit data
        ' length, then the data. Site comes before year here, unlike the order the parts are built
        ' in.
        msgSend = jobFile & Space(8) & district & SiteNo & yearCode & credentials & dataLen & Data
    End Sub
    ''' <summary>Returns a string representing the parameter(s) typed on screen below the heading section</summary>
    ''' <returns>String Data </returns>
    ''' <remarks> No need of array type because it only return string(completed) data that already 
    ''' been specified through the list in the class.</remarks>
    Private Function GetData() As String

        Dim sb As New StringBuilder(2000)
        With frmReport.FAS100
            sb.Append(GetFixedLengthString(.qtxtReportName.Text, 30, " "c, True))
            ' One character, since every value in dtSort is a single digit from "1" to "4".
            sb.Append(.cmbDetailSort.SelectedValue.ToString)
            sb.Append(GetFixedLengthString(.qtxtBegTag.Text, 10, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtEndTag.Text, 10, " "c, True))

            ' An empty category selection sends "00" and an empty ending one sends "99", so a
            ' blank side leaves that end of the range open.
            If .cboCategoryFrom.SelectedValue Is Nothing OrElse .cboCategoryFrom.SelectedValue.ToString = "" Then
                sb.Append(GetFixedLengthString("00", 2, " "c, True))
            Else
                ' Codes are zero-filled to two characters, so category "5" is sent as "05".
                sb.Append(GetFixedLengthString(.cboCategoryFrom.SelectedValue.ToString, 2, "0"c, False))
            End If

            If .cboCategoryTo.SelectedValue Is Nothing OrElse .cboCategoryTo.SelectedValue.ToString = "" Then
                sb.Append(GetFixedLengthString("99", 2, " "c, True))
            Else
                sb.Append(GetFixedLengthString(.cboCategoryTo.SelectedValue.ToString, 2, "0"c, False))
            End If

            ' Blank locations default to "0000" and "9999" to span every location.
            If .cmbBegLocation.SelectedValue Is Nothing OrElse .cmbBegLocation.SelectedValue.ToString = "" Then
                sb.Append(GetFixedLengthString("0000", 4, " "c, True))
            Else
                sb.Append(GetFixedLengthString(.cmbBegLocation.SelectedValue.ToString, 4, "0"c, False))
            End If

            If .cmbEndLocation.SelectedValue Is Nothing OrElse .cmbEndLocation.SelectedValue.ToString = "" Then
                sb.Append(GetFixedLengthString("9999", 4, " "c, True))
            Else
                sb.Append(GetFixedLengthString(.cmbEndLocation.SelectedValue.ToString, 4, "0"c, False))
            End If

            ' Dates are six characters (MMDDYY), or six spaces when no date is set, so the field
            ' widths hold either way.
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

    ''' <summary>Handles most control key press; like the enter key, 
    ''' escape key and at the same time make sure that combobox 
    ''' does accept an no input other than numbers</summary>
    ''' <remarks>Explicit Use </remarks>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        ' Only the digits 0-9 (codes 48-57) and backspace pass through.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        ' This has to come after the digit check, because backspace (8) is below 48 and was just
        ' marked handled.
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub ucFAS100_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The lists must be bound before ClearField sets SelectedValue on them.
        LoadRangeDropDowns()
        ClearField()
    End Sub

    ''' <summary>Loads the detail sort drop down box availbale in this control</summary>
    ''' <remarks>Explicit Use in the load event</remarks>
    Friend Sub LoadRangeDropDowns()
        ' ComboBoxes
        With dtSort
            .Clear()
            .Columns.Add("Value")
            .Columns.Add("Description")
            Dim dr As DataRow
            dr = .NewRow
            dr("Value") = "1"
            dr("Description") = "Tag"
            .Rows.Add(dr)
            dr = .NewRow
            dr("Value") = "2"
            dr("Description") = "Location, Tag"
            .Rows.Add(dr)
            dr = .NewRow
            dr("Value") = "3"
            dr("Description") = "Location, Building, Tag"
            .Rows.Add(dr)
            dr = .NewRow
            dr("Value") = "4"
            dr("Description") = "Location, Building, Room, Tag"
            .Rows.Add(dr)
        End With

        With cmbDetailSort
            ' Bound to dtSort, so the selected value is the "Value" column ("1" to "4").
            .DataSource = dtSort
            .DisplayMember = "Description"
            .ValueMember = "Value"
            .SelectedValue = "1"
        End With

        Dim sortFld As String = ""
        Dim sortType As String = ""
        Dim sortCmd As String = ""
        ' BEGINNING LOCATION
        sortFld = "Name"
        sortType = " ASC"
        sortCmd = "{0} {1}"
        Try : EntryPoint._dtFassetSite.DefaultView.Sort = String.Format(sortCmd, sortFld, sortType) : Catch ex As Exception : End Try

        With cmbBegLocation
            .Clear()

            ' The blank first item lets the beginning list stay empty, which GetData sends as the
            ' open start of the range.
            .AddItem("", "")
            .DataSource = EntryPoint._dtFassetSite
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With

        ' ENDING LOCATION
        Dim sitesCopy As DataTable = EntryPoint._dtFassetSite.Copy
        sortFld = "Name"
        sortType = " ASC"
        sortCmd = "{0} {1}"
        Try : sitesCopy.DefaultView.Sort = String.Format(sortCmd, sortFld, sortType) : Catch ex As Exception : End Try
        With cmbEndLocation
            .Clear()

            .DataSource = sitesCopy
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        ' BEGINNING CATEGORY
        sortFld = "Name"
        sortType = " ASC"
        sortCmd = "{0} {1}"
        Try : EntryPoint._dtFassetCategory.DefaultView.Sort = String.Format(sortCmd, sortFld, sortType) : Catch ex As Exception : End Try
        With cboCategoryFrom
            .Clear()

            .AddItem("", "")
            .DataSource = EntryPoint._dtFassetCategory
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try : .SelectedIndex = 0 : Catch ex As Exception : End Try
        End With

        ' ENDING CATEGORY
        Dim categoriesCopy As DataTable = EntryPoint._dtFassetCategory.Copy
        sortFld = "Name"
        sortType = " ASC"
        sortCmd = "{0} {1}"
        Try : categoriesCopy.DefaultView.Sort = String.Format(sortCmd, sortFld, sortType) : Catch ex As Exception : End Try
        With cboCategoryTo
            .Clear()

            .DataSource = categoriesCopy
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try : .SelectedIndex = 0 : Catch ex As Exception : End Try
        End With

    End Sub

    ''' <summary>Returns all the fields that is mandatory (e.g Tag or R) </summary>
    ''' <returns>An array of required controls </returns>
    ''' <remarks>Explicit Use </remarks>
    Friend Function GetRequiredFields() As Control()
        Dim arrCtrls() As Control = Nothing
        Dim intCtrl As Integer = 0
        For Each Ctl As Control In grpGroupBox.Controls
            ' Labels and hidden controls are never returned, even when tagged.
            If Not Ctl.Tag Is Nothing AndAlso Not (Ctl.GetType Is GetType(TELTANORSystem.GUI.Controls.TELTANORLabel)) AndAlso Ctl.Visible Then
                ' Only a string Tag of "R", with spaces trimmed, marks a field as required.
                If Ctl.Tag.GetType Is GetType(String) AndAlso Trim(CType(Ctl.Tag, String)) = "R" Then
                    ReDim Preserve arrCtrls(intCtrl)
                    arrCtrls(intCtrl) = Ctl
                    intCtrl += 1
                End If
            End If
        Next
        ' This is Nothing, not an empty array, when no control is marked required.
        Return arrCtrls
    End Function

    ''' <summary>Handles the 'SELECT all' event of a 'control.tag' located inside the group box control.</summary>
    ''' <param name="sender"> As control in the collection</param>
    ''' <param name="e"> As Event Args</param>
    ''' <remarks>Explicit Use </remarks>
    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As EventArgs)
        Dim tb As TELTANORTextBox = TryCast(sender, TELTANORTextBox)
        If tb IsNot Nothing Then
            tb.SelectAll()
        End If
    End Sub
End Class
