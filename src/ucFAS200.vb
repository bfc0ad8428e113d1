' Collects up to five asset categories, each with ten type codes and percentages, from controls in
' grpGroupBox and packs them into one fixed-width request string. On load, the five category lists
' are filled from EntryPoint._dtFassetCategory sorted by Name, and every field is then cleared.
' Send is Shared and reads the form through frmReport.FAS200, so that instance must be loaded and
' filled before Send is called. GetData and ClearField walk the same control names, so renaming a
' control or changing the 5-by-10 grid has to be done in both.
Partial Public Class ucFAS200
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The control's outer size is fixed and can be read without an instance.
    ''' </summary>
    Public Shared ReadOnly Property MySize() As System.Drawing.Size
        Get
            Return New System.Drawing.Size(832, 433)
        End Get
    End Property


    Public Sub ClearField()
        ' A control name joins the group number with a two-digit field number: i=1, j=3 gives
        ' qtxtType103, and j=10 gives qtxtType110. Each such control must exist in grpGroupBox, or
        ' the lookup yields Nothing and setting Text fails.
        For i As Integer = 1 To 5

            ' Selecting the value "" picks the blank entry that LoadRangeDropDowns adds to each
            ' list.
            DirectCast(grpGroupBox.Controls("cmbCategory" & i.ToString), TELTANORSystem.GUI.Controls.TELTANORComboBox).SelectedValue = ""

            For j As Integer = 1 To 10
                DirectCast(grpGroupBox.Controls("qtxtType" & i.ToString & j.ToString.PadLeft(2, "0"c)), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text = ""

                DirectCast(grpGroupBox.Controls("qtxtPct" & i.ToString & j.ToString.PadLeft(2, "0"c)), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text = ""

            Next
        Next

    End Sub

    ''' <summary>
    ''' The whole message is returned through ByRef msgSend. UserDiNo, UserYear and UserSite are
    ''' zero-filled to 2, 2 and 4 characters, but PadLeft never shortens a longer value.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim sDiNo, sYear, sSite As String
        sDiNo = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        sYear = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0"c)
        sSite = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)


        Dim jobFile As String
        jobFile = "FAS200.!PJFAS.!PACT           "
        Dim credentials As String = "USERNAMEPASSWORDACCOUNT1PP"


        ' Get the Raw Input
        Dim data As String
        data = frmReport.FAS200.GetData()

        ' Get the raw input length
        Dim sLength As String
        ' When every field stays within its width, the data is 5 × (2 + 10 × (4 + 5)) = 460
        ' characters. That count is requested as a four-character, '0'-filled string.
        sLength = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(data.Length, 4, "0"c, False)

        ' build the message
        msgSend = jobFile & Space(8) & sDiNo & sSite & sYear & credentials & sLength & data

    End Sub

    ''' <summary>
    ''' Reads through frmReport.FAS200 rather than Me, so the result always reflects that instance's
    ''' controls.
    ''' </summary>
    Private Function GetData() As String

        Dim sbRequestData As New System.Text.StringBuilder(2000)
        Dim cmb As TELTANORSystem.GUI.Controls.TELTANORComboBox
        Dim txt As TELTANORSystem.GUI.Controls.TELTANORTextBox

        With frmReport.FAS200
            For i As Integer = 1 To 5
                cmb = .grpGroupBox.Controls("cmbCategory" & i.ToString)
                ' An empty selection becomes two spaces, and a value longer than two characters is
                ' not cut.
                sbRequestData.Append(Convert.ToString(cmb.SelectedValue).PadRight(2, " "c))
                For j As Integer = 1 To 10

                    txt = .grpGroupBox.Controls("qtxtType" & i.ToString & j.ToString.PadLeft(2, "0"c))
                    ' Type codes are zero-filled to four characters, e.g. "7" becomes "0007".
                    sbRequestData.Append(txt.Text.PadLeft(4, "0"c))

                    txt = .grpGroupBox.Controls("qtxtPct" & i.ToString & j.ToString.PadLeft(2, "0"c))

                    ' An empty percentage becomes 00000. Otherwise the entered text is zero-filled
                    ' to five, e.g. "12.5" gives "012.5" and "-3" gives "000-3". Val only chooses
                    ' the branch, and the appended text is the entered text in either branch.
                    If Not txt.Text Is Nothing AndAlso Not txt.Text.Length = 0 Then
                        Dim dTemp As Double
                        dTemp = Val(txt.Text)
                        If dTemp < 0 Then
                            sbRequestData.Append(txt.Text.PadLeft(5, "0"c))
                        Else
                            dTemp.ToString()
                            sbRequestData.Append(txt.Text.PadLeft(5, "0"c))
                        End If
                    Else
                        sbRequestData.Append("00000")
                    End If


                Next
            Next
        End With

        Return sbRequestData.ToString
    End Function


    ''' <summary>
    ''' Rejects any key outside 0–9, including '.' and '-', then re-allows backspace (code 8) so
    ''' entries can be corrected.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) < Asc("0") Or Asc(e.KeyChar) > Asc("9") Then
            e.Handled = True
        End If

        If (Asc(e.KeyChar)) = 8 Then
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' The lists must be loaded first, because ClearField selects the blank "" value they contain.
    ''' </summary>
    Private Sub ucFAS200_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call LoadRangeDropDowns()
        Call ClearField()

    End Sub

    Friend Sub LoadRangeDropDowns()
        Dim sColumns As String = ""
        Dim sType As String = ""
        Dim sSortExpression As String = ""

        ' Load the from Category
        sColumns = "Name"
        sType = " ASC"
        sSortExpression = "{0} {1}"
        Try
            ' Sorts the shared table's default view by Name, ascending. A failure is swallowed,
            ' and the list then keeps table order.
            EntryPoint._dtFassetCategory.DefaultView.Sort = String.Format(sSortExpression, sColumns, sType)
        Catch ex As Exception

        End Try

        With cmbCategory1
            ' Each list starts with a blank entry (value ""), which ClearField selects and GetData
            ' sends as two spaces, so a category can be left out.
            .AddItem("", "")
            ' The first list binds the shared table itself, while the other four bind copies.
            .DataSource = EntryPoint._dtFassetCategory
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                ' Index 0 is the blank entry, so the list starts with no category chosen; a
                ' failure here is ignored.
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        With cmbCategory2
            ' A separate copy per list gives each combo its own view and current position, so
            ' choosing a category in one list does not move the others.
            Dim dt As DataTable = EntryPoint._dtFassetCategory.Copy
            sColumns = "Name"
            sType = " ASC"
            sSortExpression = "{0} {1}"
            Try
                dt.DefaultView.Sort = String.Format(sSortExpression, sColumns, sType)
            Catch ex As Exception

            End Try

            .Clear()
            .AddItem("", "")
            .DataSource = dt
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        With cmbCategory3
            Dim dt As DataTable = EntryPoint._dtFassetCategory.Copy
            sColumns = "Name"
            sType = " ASC"
            sSortExpression = "{0} {1}"
            Try
                dt.DefaultView.Sort = String.Format(sSortExpression, sColumns, sType)
            Catch ex As Exception

            End Try

            .Clear()
            .AddItem("", "")
            .DataSource = dt
            .ValueMember = "No"
            .DisplayMember = "Name"

            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        With cmbCategory4
            Dim dt As DataTable = EntryPoint._dtFassetCategory.Copy
            sColumns = "Name"
            sType = " ASC"
            sSortExpression = "{0} {1}"
            Try
                dt.DefaultView.Sort = String.Format(sSortExpression, sColumns, sType)
            Catch ex As Exception

            End Try

            .Clear()
            .AddItem("", "")
            .DataSource = dt
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

        ' Same steps as lists 2 to 4, so all five lists offer the same categories in the same
        ' order.
        With cmbCategory5
            Dim dt As DataTable = EntryPoint._dtFassetCategory.Copy
            sColumns = "Name"
            sType = " ASC"
            sSortExpression = "{0} {1}"
            Try
                dt.DefaultView.Sort = String.Format(sSortExpression, sColumns, sType)
            Catch ex As Exception

            End Try

            .Clear()
            .AddItem("", "")
            .DataSource = dt
            .ValueMember = "No"
            .DisplayMember = "Name"
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With

    End Sub
End Class
