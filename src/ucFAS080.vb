' A user control that collects report criteria and turns them into one fixed-width request string:
' report name, location range, category range, cutoff date and a cutoff flag. Load fills the four
' range dropdowns from the shared site and category tables, sorted by Name, and then clears every
' field. Send reads the values from the frmReport.FAS080 instance through GetData and puts a
' header in front of them, built from the user's session values and a four-digit payload length.
' GetRequiredFields gathers the visible controls tagged "R" so that a caller can check them.
Option Explicit On
Option Strict On
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.TELTANORNetBase
Imports System.Text
Public Class ucFAS080
    Public Shared ReadOnly Property MySize() As System.Drawing.Size
        Get
            ' A new Size is returned on each call, and its dimensions do not depend on any
            ' instance.
            Return New System.Drawing.Size(596, 264)
        End Get
    End Property

    Public Sub ClearField()
        qtxtReportName.Clear()
        ' GetData treats a null or empty selected value as an open range, so clearing these combos
        ' makes the report cover everything.
        cmbBegCategory.SelectedValue = ""
        cmbEndCategory.SelectedValue = ""

        cmbBegLocation.SelectedValue = ""
        cmbEndLocation.SelectedValue = ""
        qdtpCutoffDate.ClearDate()
        qchkCutoff.Checked = False

    End Sub

    ''' <summary>
    ''' The message is returned through the ByRef argument. It reads the shared frmReport.FAS080
    ''' instance, not the caller's control.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        'Builds the request message from the screen data
        Dim strDINo As String
        Dim strYear As String
        Dim strSite As String
        Dim strPgmName As String
        Dim credentials As String
        Dim strData As String
        Dim dataLength As String

        ' PadLeft only pads, so a value longer than its width passes through whole and shifts
        ' every later header field.
        strDINo = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        strYear = TELTANORClass.UserYear.PadLeft(2, "0"c)
        strSite = TELTANORClass.UserSite.PadLeft(4, "0"c)
        strPgmName = "FAS080.!PJFAS.!PACT           "
        credentials = "USERNAMEPASSWORDACCOUNT1PP"

        ' GetData is private, but a shared method of the same class may call it on this instance.
        strData = frmReport.FAS080.GetData()

        ' With each field at its fixed width, the payload is 30+4+4+2+2+6+1 = 49 characters, which
        ' gives a length of "0049".
        dataLength = GetFixedLengthString(strData.Length, 4, "0"c, False)
        ' Header order is program name, eight spaces, DI number, site, year, credentials, payload
        ' length, payload. Site comes before year even though year is read first.
        msgSend = strPgmName & Space(8) & strDINo & strSite & strYear & credentials & dataLength & strData
    End Sub

    Private Function GetData() As String
        Dim sbData As New StringBuilder(2000)
        With frmReport.FAS080

            sbData.Append(GetFixedLengthString(.qtxtReportName.Text, 30, " "c, True))
            ' An empty begin location sends the literal "0000" and an empty end location sends
            ' "9999", so the range stays open at that end.
            If .cmbBegLocation.SelectedValue Is Nothing OrElse .cmbBegLocation.SelectedValue.ToString = "" Then
                sbData.Append(GetFixedLengthString("0000", 4, " "c, True))
            Else
                sbData.Append(GetFixedLengthString(.cmbBegLocation.SelectedValue.ToString, 4, "0"c, False))
            End If
            If .cmbEndLocation.SelectedValue Is Nothing OrElse .cmbEndLocation.SelectedValue.ToString = "" Then
                sbData.Append(GetFixedLengthString("9999", 4, " "c, True))
            Else
                sbData.Append(GetFixedLengthString(.cmbEndLocation.SelectedValue.ToString, 4, "0"c, False))
            End If
            If .cmbBegCategory.SelectedValue Is Nothing OrElse .cmbBegCategory.SelectedValue.ToString = "" Then
                sbData.Append(GetFixedLengthString("00", 2, " "c, True))
            Else
                sbData.Append(GetFixedLengthString(.cmbBegCategory.SelectedValue.ToString, 2, "0"c, False))
            End If
            If .cmbEndCategory.SelectedValue Is Nothing OrElse .cmbEndCategory.SelectedValue.ToString = "" Then
                sbData.Append(GetFixedLengthString("99", 2, " "c, True))
            Else
                sbData.Append(GetFixedLengthString(.cmbEndCategory.SelectedValue.ToString, 2, "0"c, False))
            End If


            ' A zero date is sent as six spaces, which keeps the cutoff flag at the same position
            ' in the payload.
            If isZeroDate(.qdtpCutoffDate.DateOnScreen) Then
                sbData.Append(Space(6))
            Else
                sbData.Append(getMMDDYYDateFromDate(.qdtpCutoffDate.DateOnScreen))
            End If

            ' The cutoff checkbox is sent as one character, "1" or "0".
            If .qchkCutoff.Checked Then
                sbData.Append("1")
            Else
                sbData.Append("0")
            End If
        End With

        Return sbData.ToString

    End Function
    Private Sub NumericKeyPressCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        '******************************************
        'Desc: verify if char is number, only
        '******************************************
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            ' Every key outside '0' to '9' is blocked first. The Select below then lets backspace
            ' (code 8) through again, so the order of these two checks matters.
            e.Handled = True
        End If

        Select Case Asc(e.KeyChar)
            Case 8
                'Back arrow
                e.Handled = False
        End Select
    End Sub
    Private Sub ucFAS080_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        LoadRangeDropDowns()
        ' Runs after the dropdowns are loaded, so the SelectedIndex = 0 set during loading is
        ' replaced by the cleared state.
        ClearField()

    End Sub

    Friend Sub LoadRangeDropDowns()
        '*** Local SQL Datatable copies, used for drop downs.
        Dim dtTempSiteTable As DataTable
        Dim dtTempCategoryTable As DataTable

        '*** Variables used for sorting
        Dim strColNameToSort As String = ""     'Column name we wish to sort by
        Dim strSortOrder As String = ""         'Sort direction (DESC / ASC)
        Dim strSortFormatString As String = ""  '"<Col Name to sort by> <sort order direction>"

        '***CHANGE column name we wish to sort on.***
        strColNameToSort = "Name"
        strSortOrder = " ASC"
        strSortFormatString = "{0} {1}"
        Try
            ' The bound combo shows rows in the DefaultView order. If sorting fails, for example
            ' because there is no Name column, the error is swallowed and the list stays unsorted.
            EntryPoint._dtFassetSite.DefaultView.Sort = String.Format(strSortFormatString, strColNameToSort, strSortOrder)

        Catch ex As System.Exception
        End Try

        With cmbBegLocation
            .Clear()
            ' Only the begin location gets this blank row, added before the data source is set.
            .AddItem("", "")
            .DataSource = EntryPoint._dtFassetSite
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex2 As System.Exception
            End Try
        End With

        ' The end combo is bound to its own copy of the table. Two combos bound to the same table
        ' share one currency position, and selecting in one would move the other.
        dtTempSiteTable = EntryPoint._dtFassetSite.Copy()

        '***CHANGE column name we wish to sort on. .***
        strColNameToSort = "Name"
        strSortOrder = " ASC"
        strSortFormatString = "{0} {1}"
        Try
            dtTempSiteTable.DefaultView.Sort = String.Format(strSortFormatString, strColNameToSort, strSortOrder)

        Catch ex As System.Exception
        End Try

        With cmbEndLocation
            .Clear()
            .DataSource = dtTempSiteTable
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex2 As System.Exception
            End Try
        End With

        '***CHANGE column name we wish to sort on.***
        strColNameToSort = "Name"
        strSortOrder = " ASC"
        strSortFormatString = "{0} {1}"
        Try
            EntryPoint._dtFassetCategory.DefaultView.Sort = String.Format(strSortFormatString, strColNameToSort, strSortOrder)

        Catch ex As System.Exception
        End Try

        With cmbBegCategory
            .DataSource = EntryPoint._dtFassetCategory
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex2 As System.Exception
            End Try
        End With
        ' The end category combo gets its own copy of the table for the same reason, so the two
        ' category selections stay independent.
        dtTempCategoryTable = EntryPoint._dtFassetCategory.Copy()

        '***CHANGE column name we wish to sort on.***
        strColNameToSort = "Name"
        strSortOrder = " ASC"
        strSortFormatString = "{0} {1}"
        Try
            dtTempCategoryTable.DefaultView.Sort = String.Format(strSortFormatString, strColNameToSort, strSortOrder)

        Catch ex As System.Exception
        End Try
        With cmbEndCategory
            .Clear()
            .DataSource = dtTempCategoryTable
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As System.Exception
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Returns Nothing when no control qualifies. Otherwise the array keeps the order of
    ''' grpGroupBox.Controls and grows by one slot for each match.
    ''' </summary>
    Friend Function GetRequiredFields() As Control()
        Dim ctlReturnFields() As Control = Nothing
        Dim iCnt As Integer = 0
        'Populate control array
        For Each cntCtl As Control In grpGroupBox.Controls
            If cntCtl.Tag IsNot Nothing Then
                ' A control qualifies only if it is not a label, is visible, and has a string Tag
                ' that equals "R" after trimming.
                If (cntCtl.GetType IsNot GetType(TELTANORLabel)) AndAlso cntCtl.Visible AndAlso cntCtl.Tag.GetType Is GetType(System.String) AndAlso Trim(CStr(cntCtl.Tag)) = "R" Then
                    ReDim Preserve ctlReturnFields(iCnt) : ctlReturnFields(iCnt) = cntCtl : iCnt += 1
                End If
            End If
        Next cntCtl
        Return ctlReturnFields
    End Function
    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim txtCurrent As TELTANORTextBox = TryCast(sender, TELTANORTextBox)
        If txtCurrent IsNot Nothing Then
            ' Selecting all the text on entry lets typing replace the old value.
            txtCurrent.SelectAll()
        End If
    End Sub
End Class
