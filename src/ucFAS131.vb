' Collects report parameters (a report name, a start and end location from two dropdowns, and a
' start and end building from text boxes) and turns them into one fixed-width request message. On
' load the dropdowns are filled from the shared site table sorted by name, and then the fields are
' cleared. Send reads the fields through GetData on the instance held by frmReport.FAS131 and
' prefixes the user's district, site and year to them. GetRequiredFields lets a caller find the
' controls tagged as required before sending.
#Region "Namespaces"
Imports System.Text
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.TELTANORNetBase
Imports System.Windows.Forms
Imports TELTANORSystem
Imports TELTANORSystem.GUI.Controls
Imports System.ComponentModel
#End Region
''' <summary>
''' Shared fixed size of 603 by 214, readable without an instance.
''' </summary>
Public Class ucFAS131
    Public Shared ReadOnly Property MySize As Size
        Get
            Return New Size(603, 214)
        End Get
    End Property

    ''' <summary>
    ''' An empty SelectedValue is read by GetData as no choice, which sends the open bound of the
    ''' location range.
    ''' </summary>
    Public Sub ClearField()
        Me.qtxtReportName.Clear()
        Me.cmbBegLocation.SelectedValue = ""
        Me.cmbEndLocation.SelectedValue = ""
        Me.qtxtBegBuilding.Clear()
        Me.qtxtEndBuilding.Clear()
    End Sub

#Region "Public Shared Methods"
    Public Shared Sub Send(ByRef msgSend As String)
        Dim dataLength As String
        Dim strData As String
        ' PadLeft only pads and never truncates, so "7" becomes "07", but a longer value passes
        ' through whole and shifts every later field of the message.
        Dim district As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim strYear As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim strSiteCode As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim jobFile As String = "FAS131.!PJFAS.!PACT           "
        Dim Security As String = "USERNAMEPASSWORDACCOUNT1PP"
        strData = frmReport.FAS131.GetData
        dataLength = CoreRoutines.GetFixedLengthString(strData.Length, 4, "0"c, False)
        ' Message layout: 30-character job file name, 8 spaces, district (2), site (4), year (2),
        ' the 26-character security block, the 4-character data length, then the data. The data
        ' fields are requested at widths 30, 4, 4, 8 and 8, so the length field counts 54.
        msgSend = jobFile & Space(8) & district & strSiteCode & strYear & Security & dataLength & strData
    End Sub

#End Region
    ''' <summary>
    ''' An unselected start location is sent as "0000" and an unselected end location as "9999", so
    ''' a missing bound covers the whole range; chosen location values are zero-filled to four
    ''' characters, and text fields are space-filled to their widths.
    ''' </summary>
    Private Function GetData() As String

        Dim strReportName As String
        Dim strBegLocation As String
        Dim strEndLocation As String
        Dim strBegBuilding As String
        Dim strEndBuilding As String

        Dim sb As New Text.StringBuilder(2000)
        With frmReport.FAS131
            strReportName = CoreRoutines.GetFixedLengthString(.qtxtReportName.Text, 30, " "c, True)
            ' Testing for Nothing first keeps ToString from being called on an empty selection.
            If .cmbBegLocation.SelectedValue Is Nothing OrElse .cmbBegLocation.SelectedValue.ToString() = "" Then
                strBegLocation = CoreRoutines.GetFixedLengthString("0000", 4, " "c, True)
            Else
                strBegLocation = CoreRoutines.GetFixedLengthString(.cmbBegLocation.SelectedValue.ToString, 4, "0"c, False)
            End If
            If .cmbEndLocation.SelectedValue Is Nothing OrElse .cmbEndLocation.SelectedValue.ToString() = "" Then
                strEndLocation = CoreRoutines.GetFixedLengthString("9999", 4, " "c, True)
            Else
                strEndLocation = CoreRoutines.GetFixedLengthString(.cmbEndLocation.SelectedValue.ToString, 4, "0"c, False)
            End If
            strBegBuilding = CoreRoutines.GetFixedLengthString(.qtxtBegBuilding.Text, 8, " "c, True)
            strEndBuilding = CoreRoutines.GetFixedLengthString(.qtxtEndBuilding.Text, 8, " "c, True)


            sb.Append(strReportName)
            sb.Append(strBegLocation)
            sb.Append(strEndLocation)
            sb.Append(strBegBuilding)
            sb.Append(strEndBuilding)

        End With

        Return sb.ToString

    End Function

    ''' <summary>
    ''' Any character outside '0' to '9' is marked handled and dropped; the backspace test runs
    ''' second so it can undo that rejection, and swapping the two tests would block backspace.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57) Then
            e.Handled = True
        End If
        If (Asc(e.KeyChar) = 8) Then 'allow backspace
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' The lists are filled before ClearField so the cleared selection applies to the loaded items.
    ''' </summary>
    Private Sub ucFAS131_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call LoadRangeDropDowns()
        'Clear the current field values
        Call ClearField()
    End Sub
    Friend Sub LoadRangeDropDowns()
        Dim dt As DataTable
        Dim strFieldName As String = ""
        Dim strOrderBy As String = ""
        Dim strFormat As String = ""

        strFieldName = "Name"
        strOrderBy = " ASC"
        strFormat = "{0} {1}"

        ' The format yields "Name  ASC"; any error while sorting is swallowed, leaving the view in
        ' table order.
        Try
            EntryPoint._dtFassetSite.DefaultView.Sort = String.Format(strFormat, strFieldName, strOrderBy)
        Catch ex As Exception
        End Try

        With cmbBegLocation
            .Clear()
            ' The blank entry is added only to the start list, before it is bound.
            .AddItem("", "")

            .DataSource = EntryPoint._dtFassetSite
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        ' A copy gives the end list its own table, so the two lists do not share a binding
        ' position.
        dt = EntryPoint._dtFassetSite.Copy
        strFieldName = "Name"
        strOrderBy = " ASC"
        strFormat = "{0} {1}"

        Try
            dt.DefaultView.Sort = String.Format(strFormat, strFieldName, strOrderBy)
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

    End Sub
    ''' <summary>
    ''' Only direct children of grpGroupBox are checked, and labels and hidden controls are skipped;
    ''' the array grows by one slot per match and stays Nothing, not empty, when no control is
    ''' tagged "R".
    ''' </summary>
    Friend Function GetRequiredFields() As Control()
        Dim requiredFields As Control() = Nothing
        Dim Count As Integer = 0
        For Each ctl As Control In grpGroupBox.Controls
            If ctl.Tag IsNot Nothing AndAlso ctl.GetType IsNot GetType(TELTANORLabel) AndAlso ctl.Visible Then
                If ctl.Tag.GetType Is GetType(String) AndAlso Trim(DirectCast(ctl.Tag, String)) = "R" Then
                    ReDim Preserve requiredFields(Count)
                    requiredFields(Count) = ctl
                    Count += 1
                End If
            End If
        Next
        Return requiredFields
    End Function
    ''' <summary>
    ''' Selecting all text on entry lets typing replace the old value; senders that are not
    ''' TELTANORTextBox are ignored.
    ''' </summary>
    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim textBox As TELTANORTextBox = TryCast(sender, TELTANORTextBox)
        If textBox IsNot Nothing Then
            Call textBox.SelectAll()
        End If
    End Sub
End Class
