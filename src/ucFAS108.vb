' Collects the report options from the form's text boxes, date pickers and drop-downs and turns
' them into one fixed-width request string. On load, LoadRangeDropDowns fills the lists and
' ClearField then resets every control, so ClearField's values are the defaults a user sees. Send
' is shared and reads the controls of the instance held in frmReport.FAS108 through GetData. It
' then wraps that record in a header built from the signed-in user's district, site and year.
' GetRequiredFields and the key and focus handlers support entry and validation of the same
' controls.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.GUI.Controls

Public Class ucFAS108

    ''' <summary>
    ''' Backing tables for the three fixed option lists; each gets Value and Description columns
    ''' that LoadRangeDropDowns adds and fills.
    ''' </summary>
    Private dtYesNo As New DataTable("dtYesNo")
    Private dtSort As New DataTable("dtSort")
    Private dtOption As New DataTable("dtOption")

    ''' <summary>
    ''' Shared, so callers can size a host for this control before creating one; each read returns a
    ''' new Size of 543 by 168.
    ''' </summary>
    Public Shared ReadOnly Property MySize As Size
        Get
            Return New Size(543, 168)
        End Get
    End Property

    Sub ClearField()
        qtxtReportName.Clear()
        qtxtBegSerial.Clear()
        qtxtEndSerial.Clear()

        ' These selections replace the ones LoadRangeDropDowns made, because the load handler runs
        ' it first; for example, include-no-serial starts as N, not the Y set during loading.
        cmbDetailSort.SelectedValue = 1
        cmbPrintTabBarCode.SelectedValue = "1"
        cmbIncludeNoSerial.SelectedValue = "N"

        qdtpDateFrom.ClearDate()
        qdtpDateTo.ClearDate()

        ' GetData treats an empty value as an open end of the range, so clearing these makes the
        ' report cover every category and location.
        cboCategoryFrom.SelectedValue = ""
        cboCategoryTo.SelectedValue = ""
        cmbBegLocation.SelectedValue = ""
        cmbEndLocation.SelectedValue = ""
    End Sub
    ''' <summary>
    ''' Builds the whole message into msgSend. It reads GetData from the frmReport.FAS108 instance,
    ''' so that form must exist and its lists must be loaded before the call.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        ' PadLeft only pads and never truncates, so a district number longer than 2 characters
        ' widens the field and shifts every later header field.
        Dim district As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim year As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim site As String = TELTANORClass.UserSite.PadLeft(4, "0"c)

        Dim jobFile As String = "FAS108.!PJFAS.!PACT           "
        Dim security As String = "USERNAME" & "PASSWORD" & "ACCOUNT1PP"


        Dim data As String = frmReport.FAS108.GetData
        ' The length prefix counts only the parameter record, not the header.
        Dim dataLen As String = CoreRoutines.GetFixedLengthString(data.Length, 4, "0"c, False)

        ' Header layout is jobFile (30) + 8 spaces + district (2) + site (4) + year (2) + security
        ' (26) + dataLen (4), so data starts at offset 76. Site comes before year here, unlike the
        ' order they are read above.
        msgSend = jobFile & Space(8) & district & site & year & security & dataLen & data

    End Sub

    ''' <summary>
    ''' Fields are appended in a fixed order with the widths asked for: name 30, sort 1, begin and
    ''' end serial 20 each, categories 2 each, locations 4 each, dates 6 each, then the two
    ''' one-character options, adding up to 97 characters.
    ''' </summary>
    Private Function GetData() As String

        Dim stBuilder As New Text.StringBuilder(2000)

        With frmReport.FAS108

            stBuilder.Append(CoreRoutines.GetFixedLengthString(.qtxtReportName.Text, 30, " "c, True))
            ' Appended without padding, so it relies on the sort values being the single
            ' characters loaded in LoadRangeDropDowns.
            stBuilder.Append(.cmbDetailSort.SelectedValue.ToString())
            stBuilder.Append(CoreRoutines.GetFixedLengthString(.qtxtBegSerial.Text, 20, " "c, True))
            stBuilder.Append(CoreRoutines.GetFixedLengthString(.qtxtEndSerial.Text, 20, " "c, True))

            ' A blank or missing start category becomes 00 and a blank end becomes 99, so with
            ' nothing picked the range spans every two-digit category; a picked value such as 7 is
            ' zero-filled to width 2.
            If .cboCategoryFrom.SelectedValue Is Nothing OrElse .cboCategoryFrom.SelectedValue.ToString = "" Then
                stBuilder.Append(CoreRoutines.GetFixedLengthString("00", 2, " "c, True))
            Else
                stBuilder.Append(CoreRoutines.GetFixedLengthString(.cboCategoryFrom.SelectedValue.ToString, 2, "0"c, False))
            End If

            If .cboCategoryTo.SelectedValue Is Nothing OrElse .cboCategoryTo.SelectedValue.ToString = "" Then
                stBuilder.Append(CoreRoutines.GetFixedLengthString("99", 2, " "c, True))
            Else
                stBuilder.Append(CoreRoutines.GetFixedLengthString(.cboCategoryTo.SelectedValue.ToString, 2, "0"c, False))
            End If

            ' Locations follow the same rule at width 4: a blank start is 0000 and a blank end is
            ' 9999.
            If .cmbBegLocation.SelectedValue Is Nothing OrElse .cmbBegLocation.SelectedValue.ToString = "" Then
                stBuilder.Append(CoreRoutines.GetFixedLengthString("0000", 4, " "c, True))
            Else
                stBuilder.Append(CoreRoutines.GetFixedLengthString(.cmbBegLocation.SelectedValue.ToString, 4, "0"c, False))
            End If

            If .cmbEndLocation.SelectedValue Is Nothing OrElse .cmbEndLocation.SelectedValue.ToString = "" Then
                stBuilder.Append(CoreRoutines.GetFixedLengthString("9999", 4, " "c, True))
            Else
                stBuilder.Append(CoreRoutines.GetFixedLengthString(.cmbEndLocation.SelectedValue.ToString, 4, "0"c, False))
            End If

            ' A zero date leaves six spaces so the later fields keep their offsets; otherwise the
            ' date is written as MMDDYY.
            If modGlobal.isZeroDate(.qdtpDateFrom.DateOnScreen) Then
                stBuilder.Append(Space(6))
            Else
                stBuilder.Append(modGlobal.getMMDDYYDateFromDate(.qdtpDateFrom.DateOnScreen))
            End If

            If modGlobal.isZeroDate(.qdtpDateTo.DateOnScreen) Then
                stBuilder.Append(Space(6))
            Else
                stBuilder.Append(modGlobal.getMMDDYYDateFromDate(.qdtpDateTo.DateOnScreen))
            End If

            ' SelectedValue must be set here or it is empty. ClearField sets both lists after
            ' they are loaded.
            stBuilder.Append(.cmbIncludeNoSerial.SelectedValue.ToString())
            stBuilder.Append(.cmbPrintTabBarCode.SelectedValue.ToString)

        End With

        Return stBuilder.ToString

    End Function

    ''' <summary>
    ''' Lets only the digits 0 to 9 through, plus backspace (code 8). The second check re-allows
    ''' backspace after the first has blocked it as a non-digit.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If

        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If

    End Sub

    ''' <summary>
    ''' The order matters: ClearField sets SelectedValue on lists that must already be bound, so
    ''' loading comes first.
    ''' </summary>
    Private Sub ucFAS108_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadRangeDropDowns()
        ClearField()
    End Sub

    ''' <summary>
    ''' Binds each drop-down to its data. The three option lists come from tables built here, and
    ''' the site and category lists come from the shared EntryPoint tables.
    ''' </summary>
    Friend Sub LoadRangeDropDowns()

        'Include assets with no serial
        With dtYesNo
            .Clear()
            .Columns.Add("Value")
            .Columns.Add("Description")

            Dim dr As DataRow = .NewRow
            dr.Item("Value") = "Y"
            dr.Item("Description") = "Yes"
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Value") = "N"
            dr.Item("Description") = "No"
            .Rows.Add(dr)
        End With

        With cmbIncludeNoSerial
            .DataSource = dtYesNo
            .DisplayMember = "Description"
            .ValueMember = "Value"
            .SelectedValue = "Y"
        End With

        'Detail Sort
        With dtSort
            .Clear()
            .Columns.Add("Value")
            .Columns.Add("Description")

            Dim dr As DataRow = .NewRow
            dr.Item("Value") = "1"
            dr.Item("Description") = "Serial Number"
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Value") = "2"
            dr.Item("Description") = "Location, Serial Number"
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Value") = "3"
            dr.Item("Description") = "Location, Building, Serial Number"
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Value") = "4"
            dr.Item("Description") = "Location, Building, Room, Serial Number"
            .Rows.Add(dr)
        End With

        With cmbDetailSort
            .DataSource = dtSort
            .DisplayMember = "Description"
            .ValueMember = "Value"
            .SelectedValue = "1"
        End With

        'Print tag / bar code option
        With dtOption
            .Clear()
            .Columns.Add("Value")
            .Columns.Add("Description")

            Dim dr As DataRow = .NewRow
            dr.Item("Value") = "1"
            dr.Item("Description") = "Tag Only"
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Value") = "2"
            dr.Item("Description") = "Barcode Only"
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Value") = "3"
            dr.Item("Description") = "Tag if not spaces, else Barcode"
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Value") = "4"
            dr.Item("Description") = "Barcode if not spaces, else Tag"
            .Rows.Add(dr)
        End With

        With cmbPrintTabBarCode
            .DataSource = dtOption
            .DisplayMember = "Description"
            .ValueMember = "Value"
            .SelectedValue = "1"
        End With

        'Site
        Dim sField As String = ""
        Dim sAscDesc As String = ""
        Dim sFmt As String = ""
        Dim dt2 As DataTable

        ' Because sAscDesc starts with a space, the format gives "Name  ASC", which is still a
        ' valid sort expression. A failure here, such as a missing Name column, is swallowed and
        ' the list stays unsorted.
        sField = "Name" : sAscDesc = " ASC"
        sFmt = "{0} {1}"

        Try
            ' Setting the sort on the shared table's DefaultView also reorders that view for any
            ' other code bound to it.
            EntryPoint._dtFassetSite.DefaultView.Sort = String.Format(sFmt, sField, sAscDesc)
        Catch ex As Exception

        End Try

        With cmbBegLocation
            .Clear()
            .AddItem("", "")
            .DataSource = EntryPoint._dtFassetSite
            .ValueMember = "No"
            .DisplayMember = "Name"

            Try
                ' Guarded so that an empty list does not stop the rest of the loading.
                .SelectedIndex = 0
            Catch ex As Exception

            End Try

        End With

        ' The end list binds to a copy so the two location drop-downs get separate binding
        ' positions; binding both to one table would make choosing in one move the other. The copy
        ' has its own DefaultView, so the sort is set again below.
        dt2 = EntryPoint._dtFassetSite.Copy

        'Site
        sField = "Name" : sAscDesc = " ASC"
        sFmt = "{0} {1}"

        Try
            dt2.DefaultView.Sort = String.Format(sFmt, sField, sAscDesc)
        Catch ex As Exception

        End Try

        With cmbEndLocation
            .Clear()

            .DataSource = dt2
            .ValueMember = "No"
            .DisplayMember = "Name"

            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try

        End With

        'Category
        sField = "Name" : sAscDesc = " ASC"
        sFmt = "{0} {1}"

        Try
            EntryPoint._dtFassetCategory.DefaultView.Sort = String.Format(sFmt, sField, sAscDesc)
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

        ' Same copy arrangement as the locations, so the two category drop-downs select
        ' independently.
        Dim dt4 As DataTable = EntryPoint._dtFassetCategory.Copy

        'Category
        sField = "Name" : sAscDesc = " ASC"
        sFmt = "{0} {1}"

        Try
            dt4.DefaultView.Sort = String.Format(sFmt, sField, sAscDesc)
        Catch ex As Exception

        End Try

        With cboCategoryTo
            .Clear()

            .DataSource = dt4
            .ValueMember = "No"
            .DisplayMember = "Name"

            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

    End Sub

    ''' <summary>
    ''' Scans only the direct children of grpGroupBox, so required controls nested inside another
    ''' container are not found. Returns Nothing, not an empty array, when no control qualifies.
    ''' </summary>
    Friend Function GetRequiredFields() As Control()

        Dim Controls As Control() = Nothing
        Dim i As Integer = 0

        For Each ctl As Control In Me.grpGroupBox.Controls

            ' A control counts as required when it is visible, is not a TELTANORLabel, and its Tag
            ' is the string "R" (spaces ignored).
            If Not ctl.Tag Is Nothing AndAlso Not ctl.[GetType]() Is GetType(TELTANORLabel) AndAlso ctl.Visible AndAlso ctl.Tag.[GetType]() Is GetType(String) AndAlso Trim(DirectCast(ctl.Tag, String)) = "R" Then
                '
                ' The control is a required field!
                ' 
                ReDim Preserve Controls(i)
                ' The array grows by one slot per match through ReDim Preserve, keeping the
                ' controls in the group box's collection order.
                Controls(i) = ctl
                i += 1
            End If

        Next

        Return Controls

    End Function

    ''' <summary>
    ''' Selecting all on entry lets a typed value replace the old one; senders that are not a
    ''' TELTANORTextBox are ignored.
    ''' </summary>
    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Check to see if sender is actually a TextBox
        Dim textBox As TELTANORTextBox = TryCast(sender, TELTANORTextBox)

        ' If sender is a TextBox, select the text of the TextBox.
        If textBox IsNot Nothing Then

            textBox.SelectAll()

        End If
    End Sub

End Class
