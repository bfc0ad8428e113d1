' Collects a report's parameters (name, year range, location range, category range) and turns them
' into one fixed-width request string. On load the four range combos are filled from _dtFassetSite
' and _dtFassetCategory, and then every field is cleared. Send builds a header from the user's
' district, site and year codes plus fixed job and account text. It then appends a four-digit
' length and the payload from GetData. GetData reads the shared frmReport.FAS140 instance rather
' than the caller, so that form's control must hold the values. GetRequiredFields lists the
' visible controls tagged "R" so a caller can check them.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.ConstantsAndStructures.TELTANORProcedures
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

Public Class ucFAS140

#Region "Public Property"

    Public Shared ReadOnly Property MySize() As Size
        Get
            Return New Size(596, 264)
        End Get
    End Property

#End Region


#Region "Public Methods"

    Public Sub ClearField()
        qtxtReportName.Clear()
        qtxtBegYear.Clear()
        qtxtEndYear.Clear()

        ' An empty value is what GetData reads as "no bound", so a cleared range sends its open
        ' ends: 0000/9999 for location and 00/99 for category.
        cmbBegCategory.SelectedValue = ""
        cmbEndCategory.SelectedValue = ""
        cmbBegLocation.SelectedValue = ""
        cmbEndLocation.SelectedValue = ""
    End Sub

    Public Shared Sub Send(ByRef msgSend As String)

        ' PadLeft only widens the value and never truncates it. A district of "7" becomes "07",
        ' but a three-character value would lengthen the header and shift every field after it.
        Dim district As String = TELTANORClass.UserDiNo.PadLeft(2, "0")
        Dim yearCode As String = TELTANORClass.UserYear.PadLeft(2, "0")
        Dim site As String = TELTANORClass.UserSite.PadLeft(4, "0")
        Dim jobFile As String = "FAS140.!PJFAS.!PACT           "
        Dim credentials As String = "USERNAMEPASSWORDACCOUNT1PP"
        Dim strData As String

        'append to msg send
        strData = frmReport.FAS140.GetData()

        ' The payload length goes out as four zero-padded digits. If each field comes back at its
        ' requested width, the payload is 30+4+4+4+4+2+2 = 50 characters, giving "0050".
        Dim dataLength As String = CoreRoutines.GetFixedLengthString(strData.Length, 4, "0", False)
        ' Field order is: job text, 8 spaces, district, site, year code, account text, length,
        ' payload. Site comes before year here even though year is declared first, so the receiver
        ' depends on this order.
        msgSend = jobFile + Space(8) + district + site + yearCode + credentials + dataLength + strData



    End Sub

    ''' <summary>
    ''' Private, but Send can call it on frmReport.FAS140 because both are members of this class.
    ''' The append order below is the wire layout.
    ''' </summary>
    Private Function GetData() As String
        Dim str As New System.Text.StringBuilder(2000)

        With frmReport.FAS140

            str.Append(CoreRoutines.GetFixedLengthString(.qtxtReportName.Text, 30, " ", True))

            ' A blank year is sent as four spaces. Otherwise the text goes through getFullYear
            ' before being fixed to four characters.
            If .qtxtBegYear.Text IsNot Nothing AndAlso .qtxtBegYear.Text.Length > 0 Then
                str.Append(CoreRoutines.GetFixedLengthString(getFullYear(.qtxtBegYear.Text), 4, "0", False))
            Else
                str.Append(Space(4))
            End If

            If .qtxtEndYear.Text IsNot Nothing AndAlso .qtxtEndYear.Text.Length > 0 Then
                str.Append(CoreRoutines.GetFixedLengthString(getFullYear(.qtxtEndYear.Text), 4, "0", False))
            Else
                str.Append(Space(4))
            End If

            ' A missing begin location becomes "0000" and a missing end location "9999", so an
            ' unset bound spans every location.
            If .cmbBegLocation.SelectedValue Is Nothing OrElse (.cmbBegLocation.SelectedValue.ToString = "") Then
                str.Append(CoreRoutines.GetFixedLengthString("0000", 4, " ", True))
            Else
                'No need for padding on right
                str.Append(CoreRoutines.GetFixedLengthString(.cmbBegLocation.SelectedValue.ToString, 4, "0", False))
            End If

            If .cmbEndLocation.SelectedValue Is Nothing OrElse (.cmbEndLocation.SelectedValue.ToString = "") Then
                str.Append(CoreRoutines.GetFixedLengthString("9999", 4, " ", True))
            Else
                str.Append(CoreRoutines.GetFixedLengthString(.cmbEndLocation.SelectedValue.ToString, 4, "0", False))
            End If

            'category
            If .cmbBegCategory.SelectedValue Is Nothing OrElse (.cmbBegCategory.SelectedValue.ToString = "") Then
                ' Same open-range rule for categories: "00" for the start and "99" for the end.
                str.Append(CoreRoutines.GetFixedLengthString("00", 2, " ", True))
            Else
                str.Append(CoreRoutines.GetFixedLengthString(.cmbBegCategory.SelectedValue.ToString, 2, "0", False))
            End If

            If .cmbEndCategory.SelectedValue Is Nothing OrElse (.cmbEndCategory.SelectedValue.ToString = "") Then
                str.Append(CoreRoutines.GetFixedLengthString("99", 2, " ", True))
            Else
                str.Append(CoreRoutines.GetFixedLengthString(.cmbEndCategory.SelectedValue.ToString, 2, "0", False))
            End If


        End With


        Return str.ToString

    End Function

#End Region

#Region "Private Methods"

    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As KeyPressEventArgs)

        ' Or evaluates both tests and rejects any key outside ASCII 48–57. The next line lets
        ' backspace (8) back in so digits can still be erased.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then e.Handled = False

    End Sub

    Private Sub ucFAS140_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        'LOAD dropdownlist
        LoadRangeDropDowns()
        ' This must run after the lists are bound, so that the cleared selections apply to
        ' populated combos.
        ClearField()
    End Sub

    Friend Sub LoadRangeDropDowns()
        Dim strSortField As String = ""
        Dim strASC_DESC As String = ""
        Dim strFormatSort As String = ""

        strSortField = "Name"
        strASC_DESC = " ASC"
        strFormatSort = "{0} {1}"
        Try
            ' The format yields "Name  ASC". If the sort throws, for example when there is no Name
            ' column, the exception is swallowed and the list stays in table order.
            _dtFassetSite.DefaultView.Sort = String.Format(strFormatSort, strSortField, strASC_DESC)
        Catch ex As Exception
        End Try

        With cmbBegLocation
            .Clear()
            ' Only the begin-location list gets an explicit blank entry before binding.
            .AddItem("", "")
            .DataSource = _dtFassetSite
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With

        ' A copy gives the end combo its own table and view. Binding both combos to one table
        ' would share a currency position, so picking a begin value would move the end value too.
        Dim tbSiteCopy As DataTable = _dtFassetSite.Copy()

        strSortField = "Name"
        strASC_DESC = " ASC"
        strFormatSort = "{0} {1}"
        Try
            tbSiteCopy.DefaultView.Sort = String.Format(strFormatSort, strSortField, strASC_DESC)
        Catch ex As Exception
        End Try

        With cmbEndLocation
            .Clear()
            .DataSource = tbSiteCopy
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With

        '-Category
        strSortField = "Name"
        strASC_DESC = " ASC"
        strFormatSort = "{0} {1}"
        Try
            _dtFassetCategory.DefaultView.Sort = String.Format(strFormatSort, strSortField, strASC_DESC)
        Catch ex As Exception
        End Try

        With cmbBegCategory
            ' The begin-category combo binds the original table directly and has no Clear call
            ' first.
            .DataSource = _dtFassetCategory
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With

        Dim tbCategoryCopy As DataTable = _dtFassetCategory.Copy()

        strSortField = "Name"
        strASC_DESC = " ASC"
        strFormatSort = "{0} {1}"
        Try
            tbCategoryCopy.DefaultView.Sort = String.Format(strFormatSort, strSortField, strASC_DESC)
        Catch ex As Exception
        End Try

        With cmbEndCategory
            .Clear()
            .DataSource = tbCategoryCopy
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With


    End Sub

#End Region

#Region "Get Required Fields"

    Friend Function GetRequiredFields() As Control()

        Dim _requiredField() As Control = Nothing
        ' An Integer set to Nothing is 0.
        Dim _count As Integer = Nothing

        ' Only direct children of grpGroupBox are scanned; controls nested deeper are not checked.
        For Each childControl As Control In grpGroupBox.Controls

            If childControl.Tag Is Nothing Then Continue For

            If childControl.GetType Is GetType(TELTANORLabel) OrElse childControl.Visible = False Then
                Continue For
            End If

            ' The tag must be a String equal to "R" after trimming, and the match is
            ' case-sensitive.
            If childControl.Tag.GetType Is GetType(String) AndAlso Trim(CStr(childControl.Tag)) = "R" Then
                ' The array grows by one per match. With no matches it stays Nothing rather than
                ' empty, so callers must test for Nothing.
                ReDim Preserve _requiredField(_count)
                _requiredField(_count) = childControl
                _count += 1
            End If

        Next

        Return _requiredField

    End Function

#End Region

#Region "Free code"

    '                          _________________________________
    '                         |                                 |
    '                         |  AREA FOR FREE CODE SNIPPETS    |
    '                         |_________________________________|

    Private Sub TextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' TryCast gives Nothing for senders of any other type, so the handler ignores them.
        Dim currentTextBox As TELTANORTextBox = TryCast(sender, TELTANORTextBox)
        If Not currentTextBox Is Nothing Then
            currentTextBox.SelectAll()
        End If

    End Sub


#End Region

End Class
