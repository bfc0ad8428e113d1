Imports System.Windows.Forms
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
''' <summary>
''' Holds the four detail-sort choices bound to cmbDetailSort. It is a field so the binding source
''' stays alive after LoadRangeDropDowns returns, and its Value column becomes the single sort
''' character in the request.
''' </summary>
Public Class ucFAS105
    Private dtSort As New DataTable("dtSort")

    ''' <summary>
    ''' Shared, so a caller can read the fixed size without creating an instance.
    ''' </summary>
    Public Shared ReadOnly Property MySize() As Size
        Get
            Return New Size(598, 349)
        End Get
    End Property

    ''' <summary>
    ''' Resets every selector to an empty or default value. GetData turns empty range values into
    ''' their open-range defaults, so after a reset the request covers all categories, locations and
    ''' dates.
    ''' </summary>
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

    ''' <summary>
    ''' Builds the full request in a fixed order: header, eight spaces, DINo, site, year, msgPublic,
    ''' BodyLen, body. The site comes before the year even though the year is read first. PadLeft
    ''' only pads and never truncates, so a value longer than 2, 4 or 2 characters shifts every
    ''' later field to the right.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        'User Security
        Dim DINo As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim sYear As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim sSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)

        'Report Header -------------------------------------------------------------------------------------------------------
        Dim msgHeader As String = "FAS105.!PJFAS.!PACT           "
        'Public variables -- UserID / Password / UID No. / Passcode
        Dim msgPublic As String = "USERNAMEPASSWORDACCOUNT1PP"
        'Report Body ---------------------------------------------------------------------------------------------------------
        Dim msgBody As String
        'msg(60) is the length of the body string
        'MsgBody begins at msg(65)
        'report data -----------------------------------------------
        msgBody = frmReport.FAS105.GetData()
        ' BodyLen is the character count of the body produced by GetData, passed through
        ' GetFixedLengthString with width 4 and fill "0". A 90-character body is therefore
        ' described by a four-character length field.
        Dim BodyLen As String = CoreRoutines.GetFixedLengthString(msgBody.Length(), 4, "0"c, False)

        msgSend = msgHeader + Space(8) + DINo + sSite + sYear + msgPublic + BodyLen + msgBody
    End Sub
    
    ''' <summary>
    ''' Reads from the frmReport.FAS105 instance rather than Me, because Send is Shared and reaches
    ''' the form through frmReport. Fields are appended in the order the receiver reads them: name
    ''' (30), sort (1), begin tag (10), end tag (10), category from (2), category to (2), location
    ''' from (4), location to (4), date from (6), date to (6).
    ''' </summary>
    Private Function GetData() As String
        Dim sbData As New System.Text.StringBuilder(2000)
        With frmReport.FAS105
            sbData.Append(CoreRoutines.GetFixedLengthString(.qtxtReportName.Text, 30))
            ' Sort values are "1" to "4", so this field is one character wide.
            sbData.Append(.cmbDetailSort.SelectedValue.ToString)
            sbData.Append(CoreRoutines.GetFixedLengthString(.qtxtBegTag.Text, 10))
            sbData.Append(CoreRoutines.GetFixedLengthString(.qtxtEndTag.Text, 10))
            ' An empty "from" category sends "00" and an empty "to" category sends "99". Leaving
            ' both blank therefore spans the lowest to the highest two-digit code.
            If .cboCategoryFrom.SelectedValue Is Nothing OrElse .cboCategoryFrom.SelectedValue.ToString() = "" Then
                sbData.Append(CoreRoutines.GetFixedLengthString("00", 2))
            Else
                sbData.Append(CoreRoutines.GetFixedLengthString(.cboCategoryFrom.SelectedValue.ToString, 2, "0"c, False))
            End If
            If .cboCategoryTo.SelectedValue Is Nothing OrElse .cboCategoryTo.SelectedValue.ToString() = "" Then
                sbData.Append(CoreRoutines.GetFixedLengthString("99", 2))
            Else
                sbData.Append(CoreRoutines.GetFixedLengthString(.cboCategoryTo.SelectedValue.ToString, 2, "0"c, False))
            End If
            ' Locations follow the same pattern as categories: an empty begin location sends
            ' "0000" and an empty end location sends "9999".
            If .cmbBegLocation.SelectedValue Is Nothing OrElse .cmbBegLocation.SelectedValue.ToString() = "" Then
                sbData.Append(CoreRoutines.GetFixedLengthString("0000", 4))
            Else
                sbData.Append(CoreRoutines.GetFixedLengthString(.cmbBegLocation.SelectedValue.ToString, 4, "0"c, False))
            End If
            If .cmbEndLocation.SelectedValue Is Nothing OrElse .cmbEndLocation.SelectedValue.ToString() = "" Then
                sbData.Append(CoreRoutines.GetFixedLengthString("9999", 4))
            Else
                sbData.Append(CoreRoutines.GetFixedLengthString(.cmbEndLocation.SelectedValue.ToString, 4, "0"c, False))
            End If
            ' A cleared date becomes six spaces, which keeps the field width the same as a date in
            ' the MMDDYY form.
            If isZeroDate(.qdtpDateFrom.DateOnScreen) Then
                sbData.Append(Space(6))
            Else
                sbData.Append(getMMDDYYDateFromDate(.qdtpDateFrom.DateOnScreen))
            End If

            If isZeroDate(.qdtpDateTo.DateOnScreen) Then
                sbData.Append(Space(6))
            Else
                sbData.Append(getMMDDYYDateFromDate(.qdtpDateTo.DateOnScreen))
            End If
        End With
        Return sbData.ToString()
    End Function

    ''' <summary>
    ''' Codes 48 to 57 are the characters "0" to "9". The backspace test (code 8) runs second, so it
    ''' overrides the rejection made by the first test.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        ' Permit Numeric Values [0..9] only 
        ' Allow only 0-9 and backspace
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        ' backspace allowed 
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' The lists must be bound before ClearField runs, because ClearField sets SelectedValue and
    ''' that only selects an item once the lists exist.
    ''' </summary>
    Private Sub ucFAS105_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadRangeDropDowns()
        ClearField()
    End Sub

    ''' <summary>
    ''' Fills the sort list and binds the four range combos. The "to" combos use copies of the
    ''' shared tables, so their sorting and current position do not follow the "from" combos.
    ''' </summary>
    Friend Sub LoadRangeDropDowns()
        'Add column to DtSortt
        With dtSort
            .Clear()
            'Add Column
            .Columns.Add("Value")
            .Columns.Add("Description")
            'Add Row
            Dim drw As DataRow = .NewRow()
            drw("Value") = "1"
            drw("Description") = "Tag"
            .Rows.Add(drw)

            drw = .NewRow()
            drw("Value") = "2"
            drw("Description") = "Location, Tag"
            .Rows.Add(drw)

            drw = .NewRow()
            drw("Value") = "3"
            drw("Description") = "Location, Building, Tag"
            .Rows.Add(drw)

            drw = .NewRow()
            drw("Value") = "4"
            drw("Description") = "Location, Building, Room, Tag"
            .Rows.Add(drw)
        End With

        With Me.cmbDetailSort
            .DataSource = dtSort  'Allocates the list of values from the datatable 
            .DisplayMember = "Description"
            .ValueMember = "Value"
            ' The value "1" selects "Tag" as the default sort.
            .SelectedValue = "1"
        End With

        'Beginning Location
        Dim sField As String = ""
        Dim sSort As String = ""
        Dim sFormat As String = ""
        Dim sitesCopy As DataTable
        sField = "Name"
        sSort = " ASC"    'ASC or DESC
        sFormat = "{0} {1}"
        Try
            ' The format produces "Name  ASC". The empty Catch leaves the view unsorted if the
            ' sort fails, for example when the Name column is missing. Because this sorts the
            ' shared table's DefaultView, anything else bound to that view also sees the Name
            ' order.
            EntryPoint._dtFassetSite.DefaultView.Sort = String.Format(sFormat, sField, sSort)
        Catch ex As Exception

        End Try

        With Me.cmbBegLocation
            .Clear()
            ' Only the "from" combos get this blank entry; the "to" combos have no blank row.
            .AddItem("", "")
            .DataSource = EntryPoint._dtFassetSite
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                ' Setting SelectedIndex to 0 throws when the list is empty. The Catch then leaves
                ' nothing selected.
                .SelectedIndex = 0
            Catch ex As Exception
            End Try

        End With

        'Ending Location
        sitesCopy = EntryPoint._dtFassetSite.Copy()
        sField = "Name"
        sSort = " ASC"    'ASC or DESC
        sFormat = "{0} {1}"
        Try
            sitesCopy.DefaultView.Sort = String.Format(sFormat, sField, sSort)
        Catch ex As Exception

        End Try

        With Me.cmbEndLocation
            .Clear()
            .DataSource = sitesCopy
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With

        'Beginning Category
        sField = "Name"
        sSort = " ASC"    'ASC or DESC
        sFormat = "{0} {1}"
        Try
            EntryPoint._dtFassetCategory.DefaultView.Sort = String.Format(sFormat, sField, sSort)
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

        'Ending Category
        Dim categoriesCopy As DataTable = EntryPoint._dtFassetCategory.Copy()
        sField = "Name"
        sSort = " ASC"    'ASC or DESC
        sFormat = "{0} {1}"
        Try
            categoriesCopy.DefaultView.Sort = String.Format(sFormat, sField, sSort)
        Catch ex As Exception

        End Try

        With Me.cboCategoryTo
            .Clear()
            .DataSource = categoriesCopy
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With

    End Sub

    ''' <summary>
    ''' Only direct children of grpGroupBox are examined, so controls inside nested containers are
    ''' skipped. Returns Nothing, not an empty array, when no control qualifies, so callers must
    ''' check for Nothing.
    ''' </summary>
    Friend Function GetRequiredFields() As Control()
        'MODULE:   GetRequiredFields()
        'PURPOSE:  This function will loop through all of the requried fields and
        '          return them in a control array.
        '          The required controls are specified in the Tag Property of
        '          each control. (i.e. "R")
        '     OUT:  Control - An array of Controls which are required
        ' ASSUMES:  That the Tag Property is set to "R"

        Dim Ctrl As Control
        Dim RC() As Control = Nothing
        Dim intRC As Integer = 0

        For Each Ctrl In Me.grpGroupBox.Controls
            If Not Ctrl.Tag Is Nothing Then
                ' This is an exact type match, so a control derived from TELTANORLabel is still
                ' counted. Hidden controls are never counted.
                If Not Ctrl.GetType Is GetType(TELTANORLabel) AndAlso _
                   Ctrl.Visible Then
                    If Ctrl.Tag.GetType Is GetType(String) Then
                        ' The Tag is trimmed before comparing, so " R " qualifies, but a lowercase
                        ' "r" does not.
                        If Trim(CType(Ctrl.Tag, String)) = "R" Then
                            ' The array grows by one element for each match.
                            ReDim Preserve RC(intRC)
                            RC(intRC) = Ctrl
                            intRC = intRC + 1
                        End If
                    End If
                End If
            End If
        Next

        Return RC
    End Function

    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As EventArgs)
        ' Senders that are not TELTANORTextBox are ignored. Selecting all the text lets the user's
        ' next keystroke replace the whole value.
        Dim txtTemp As TELTANORTextBox = TryCast(sender, TELTANORTextBox)
        If (txtTemp IsNot Nothing) Then
            txtTemp.SelectAll()
        End If
    End Sub
End Class
