' Defines a report-parameter control that collects a report name, a year range, a location range
' and a category range, and turns them into one fixed-width request message. On load,
' LoadRangeDropDowns binds the four combos to the shared site and category tables before
' ClearField resets the inputs. Send builds a header from the user's district, site and year plus
' a length prefix, then appends GetData's record. GetData reads the instance held on
' LANDERIO.frmReport rather than Me, so that instance must be loaded for Send to see the user's
' entries.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.GUI.Controls

Public Class ucFAS160

    ''' <summary>
    ''' Shared so callers can size a host area before any instance of the control exists.
    ''' </summary>
    Public Shared ReadOnly Property MySize() As Size
        Get
            Return New Size(528, 279)
        End Get
    End Property

    Public Sub ClearField()
        Me.qtxtReportName.Clear()
        Me.qtxtBegYear.Clear()
        Me.qtxtEndYear.Clear()
        Me.cmbBegCategory.SelectedValue = ""
        Me.cmbEndCategory.SelectedValue = ""
        Me.cmbBegLocation.SelectedValue = ""
        Me.cmbEndLocation.SelectedValue = ""

    End Sub

    Public Shared Sub Send(ByRef msgSend As String)
        ' PadLeft only widens, so "7" becomes "07" but a value longer than the width passes
        ' through whole and shifts every later field.
        Dim district As String = TELTANORClass.UserDiNo.PadLeft(2, "0")

        Dim yearCode As String = TELTANORClass.UserYear.PadLeft(2, "0")
        Dim sitecode As String = TELTANORClass.UserSite.PadLeft(4, "0")

        Dim jobFile As String = "FAS160.!PJFAS.!PACT           "
        Dim credentials As String = "USERNAMEPASSWORDACCOUNT1PP"

        Dim Data As String = LANDERIO.frmReport.FAS160.GetData()
        ' Four-character length prefix of the record, e.g. the 50-character record built by
        ' GetData gives "0050".
        Dim DataLength As String = CoreRoutines.GetFixedLengthString(Data.Length, 4, "0"c, False)


        ' Field order is fixed: job header, eight spaces, district, site, year, account block,
        ' length, then the record.
        msgSend = jobFile & Space(8) & district & sitecode & yearCode & credentials & DataLength & Data

    End Sub

    ''' <summary>
    ''' Builds a 50-character record whose slots are given by the position comments below, so each
    ''' field must keep its exact width.
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New System.Text.StringBuilder(2000)
        With LANDERIO.frmReport
            With .FAS160
                'Report Name pos 1-30
                sb.Append(CoreRoutines.GetFixedLengthString(.qtxtReportName.Text, 30, " "c, True))
                'Begin Year  pos 31-34
                If Not .qtxtBegYear.Text Is Nothing AndAlso Not .qtxtBegYear.Text.Length = 0 Then
                    sb.Append(CoreRoutines.GetFixedLengthString(getFullYear(.qtxtBegYear.Text), 4, "0"c, False))
                Else
                    ' A blank year is sent as four spaces rather than zeros.
                    sb.Append(Space(4))
                End If
                'End Year  pos 35-38
                If Not .qtxtEndYear.Text Is Nothing AndAlso Not .qtxtEndYear.Text.Length = 0 Then
                    sb.Append(CoreRoutines.GetFixedLengthString(getFullYear(.qtxtEndYear.Text), 4, "0"c, False))
                Else
                    sb.Append(Space(4))
                End If
                'Begin Location pos 39 - 42
                If .cmbBegLocation.SelectedValue Is Nothing OrElse .cmbBegLocation.SelectedValue.ToString = "" Then
                    ' With no begin location chosen the lowest code "0000" is sent, and with no
                    ' end location "9999", so an empty pair covers every location.
                    sb.Append(CoreRoutines.GetFixedLengthString("0000", 4, " "c, True))
                Else
                    sb.Append(CoreRoutines.GetFixedLengthString(.cmbBegLocation.SelectedValue.ToString, 4, "0"c, False))
                End If
                'End Location pos 43 - 46
                If .cmbEndLocation.SelectedValue Is Nothing OrElse .cmbEndLocation.SelectedValue.ToString = "" Then
                    sb.Append(CoreRoutines.GetFixedLengthString("9999", 4, " "c, True))
                Else
                    sb.Append(CoreRoutines.GetFixedLengthString(.cmbEndLocation.SelectedValue.ToString, 4, "0"c, False))
                End If
                'Begin Category  pos 47 - 48
                If .cmbBegCategory.SelectedValue Is Nothing OrElse .cmbBegCategory.SelectedValue.ToString = "" Then
                    ' Categories follow the same rule with two digits: blank begin gives "00" and
                    ' blank end gives "99".
                    sb.Append(CoreRoutines.GetFixedLengthString("00", 2, " "c, True))
                Else
                    sb.Append(CoreRoutines.GetFixedLengthString(.cmbBegCategory.SelectedValue.ToString, 2, "0"c, False))
                End If
                'End Category  pos 49 - 50
                If .cmbEndCategory.SelectedValue Is Nothing OrElse .cmbEndCategory.SelectedValue.ToString = "" Then
                    sb.Append(CoreRoutines.GetFixedLengthString("99", 2, " "c, True))
                Else
                    sb.Append(CoreRoutines.GetFixedLengthString(.cmbEndCategory.SelectedValue.ToString, 2, "0"c, False))
                End If

            End With
        End With

        Return sb.ToString

    End Function

    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Rejects every key outside '0' to '9'; the backspace check after it must come second so
        ' it can undo this rejection.
        If Asc(e.KeyChar) < Asc("0") Or Asc(e.KeyChar) > Asc("9") Then
            e.Handled = True
        End If

        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub ucFAS160_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Lists must be bound before ClearField, which sets SelectedValue on them.
        LoadRangeDropDowns()
        ClearField()

    End Sub

    Friend Sub LoadRangeDropDowns()
        ' =========== Load Begin/End Location Menu from codeset ===============
        Dim strSortExpr As String = ""
        Dim strDirection As String = ""
        Dim strSortString As String = ""

        strSortExpr = "Name"
        strDirection = " ASC"
        strSortString = "{0} {1}"

        Try
            ' Sorting the shared table's DefaultView also reorders any other control bound to that
            ' view; a missing "Name" column only leaves the list unsorted.
            EntryPoint._dtFassetSite.DefaultView.Sort = String.Format(strSortString, strSortExpr, strDirection)
        Catch ex As Exception
            'Failed to sort..it's OK
        End Try
        With Me.cmbBegLocation
            .Clear()
            ' Blank first entry, so a begin location can be left empty and GetData falls back to
            ' "0000".
            .AddItem("", "")
            .DataSource = EntryPoint._dtFassetSite
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception
                'Failed setting selected value
            End Try

        End With

        ' The end combo gets its own copy because two combos bound to one table in the same form
        ' share a binding position, and picking an end value would also move the begin value.
        Dim dtFassetSite As DataTable = EntryPoint._dtFassetSite.Copy

        strSortExpr = "Name"
        strDirection = " ASC"
        strSortString = "{0} {1}"
        Try
            ' A copy starts with its own DefaultView, so the sort has to be set again here.
            dtFassetSite.DefaultView.Sort = String.Format(strSortString, strSortExpr, strDirection)
        Catch ex As Exception
            'Failed to sort..it's OK
        End Try
        With Me.cmbEndLocation
            .Clear()
            .DataSource = dtFassetSite
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception
                'Failed setting selected value
            End Try
        End With

        ' ============= Populate Master Category=================
        strSortExpr = "Name"
        strDirection = " ASC"
        strSortString = "{0} {1}"
        Try
            EntryPoint._dtFassetCategory.DefaultView.Sort = String.Format(strSortString, strSortExpr, strDirection)
        Catch ex As Exception
            'Failed to sort..it's OK
        End Try
        With Me.cmbBegCategory
            ' Bound to the shared table itself, while the end category combo below gets a copy for
            ' independent selection.
            .DataSource = EntryPoint._dtFassetCategory
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception
                'Failed setting selected value
            End Try
        End With

        Dim dtFassetCategory As DataTable = EntryPoint._dtFassetCategory.Copy
        strSortExpr = "Name"
        strDirection = " ASC"
        strSortString = "{0} {1}"
        Try
            dtFassetCategory.DefaultView.Sort = String.Format(strSortString, strSortExpr, strDirection)
        Catch ex As Exception
            'Failed to sort..it's OK
        End Try
        With Me.cmbEndCategory
            .Clear()
            .DataSource = dtFassetCategory
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception
                'Failed setting selected value
            End Try
        End With

    End Sub


    ''' <summary>
    ''' Returns Nothing, not an empty array, when no visible control is tagged "R". TELTANORLabel
    ''' controls are skipped.
    ''' </summary>
    Friend Function GetRequiredFields() As Windows.Forms.Control()
        Dim requiredControl As Windows.Forms.Control() = Nothing
        Dim count As Integer = 0

        ' Only direct children of grpGroupBox are checked, not controls nested inside them.
        For Each cntrl As Windows.Forms.Control In Me.grpGroupBox.Controls
            'Add to array and increment if required
            If Not cntrl.Tag Is Nothing Then
                ' Exact type test, so a control derived from TELTANORLabel is not skipped.
                If Not cntrl.GetType Is GetType(TELTANORLabel) Then
                    If cntrl.Visible Then
                        If cntrl.Tag.GetType Is GetType(String) Then
                            ' Tag must be a String that equals "R" after trimming, e.g. " R "
                            ' counts.
                            If Trim(CStr(cntrl.Tag)) = "R" Then
                                ' The array grows by one slot per match, so its length always
                                ' equals count.
                                ReDim Preserve requiredControl(count)
                                requiredControl(count) = cntrl
                                count += 1
                            End If
                        End If
                    End If
                End If
            End If
        Next
        Return requiredControl
    End Function

    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        'This is a generic sub that can be used to capture the enter event
        'and select all of the text within the control.
        Dim txt As TELTANORTextBox
        ' TryCast yields Nothing for other sender types, which are then left alone.
        txt = TryCast(sender, TELTANORTextBox)
        If Not txt Is Nothing Then
            txt.SelectAll()
        End If
    End Sub

End Class
