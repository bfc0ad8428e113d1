Imports TELTANORSystem

''' <summary>
''' Field values are read back by control name in GetData, so renaming any numbered text box changes
''' or breaks the outgoing record.
''' </summary>
Public Class ucFAS500
    Private _mfSelForm As frmMasterFileSelect

    ''' <summary>
    ''' A fixed size for the control, exposed as Shared so it can be read without creating an
    ''' instance.
    ''' </summary>
    Public Shared ReadOnly Property MySize As Size
        Get
            Return New Size(903, 480)
        End Get
    End Property

    ''' <summary>
    ''' Resets the update choice to "N" and blanks the text boxes in both group boxes; any exception
    ''' is swallowed, so a partial clear goes unreported.
    ''' </summary>
    Public Sub ClearField()
        Try
            Me.cboUpdate.SelectedValue = "N"
            Dim ctl As Control
            For Each ctl In Me.grpGroupBox.Controls
                ' The exact-type test skips controls of any derived text box type.
                If (ctl.GetType() Is GetType(TELTANORSystem.GUI.Controls.TELTANORTextBox)) Then
                    CType(ctl, GUI.Controls.TELTANORTextBox).Text = ""
                End If
            Next
            For Each ctl In Me.GroupBox1.Controls
                If (ctl.GetType() Is GetType(TELTANORSystem.GUI.Controls.TELTANORTextBox)) Then
                    CType(ctl, GUI.Controls.TELTANORTextBox).Text = ""
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Builds the whole message and hands it back through the ByRef argument; the data comes from
    ''' the frmReport.FAS500 instance, not from any particular instance of this class.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim msgStart As String
        msgStart = "FAS500.!PJFAS.!PACT           "
        ' PadLeft only widens, so a user value longer than its width is kept whole and shifts
        ' every later header field.
        Dim district As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim year As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim Site As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim credentials As String = "USERNAMEPASSWORDACCOUNT1PP"

        Dim msgData As String = frmReport.FAS500.GetData()
        ' The data length goes into the header as a four-character field with "0" as the pad
        ' character.
        Dim dataLength As String = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(msgData.Length, 4, "0"c, False)

        ' Header order is the fixed prefix, eight spaces, district (2), site (4), year (2), the
        ' fixed credential text, the length, then the data.
        msgSend = msgStart & Space(8) & district & Site & year & credentials & dataLength & msgData
    End Sub

    ''' <summary>
    ''' Builds a fixed-width record. Numeric fields are zero-padded on the left and text fields are
    ''' space-padded on the right. With no field over its width, the record is 2+7+1+60+2 = 72
    ''' characters, then 10+30+40+40+20, for 212 in all.
    ''' </summary>
    Private Function GetData() As String

        Dim sb As New Text.StringBuilder(2000)

        With frmReport.FAS500
            sb.Append(.txtAge.Text.PadLeft(2, "0"c))
            sb.Append(.txtAmt.Text.PadLeft(7, "0"c))
            sb.Append((.cboUpdate.SelectedValue).ToString.PadRight(1, " "c))
            sb.Append(.txtEmail.Text.PadRight(60, " "c))
            sb.Append(.txtDisp.Text.PadLeft(2, "0"c))
            Dim i As Integer
            Dim c As GUI.Controls.TELTANORTextBox
            For i = 1 To 5
                ' If no control has this name, the lookup gives Nothing and reading .Text throws.
                c = CType(.grpGroupBox.Controls("txtWaste" + i.ToString), GUI.Controls.TELTANORTextBox)
                sb.Append(c.Text.PadRight(2, " "c))
            Next
            For i = 1 To 10
                c = CType(.GroupBox1.Controls("txtRC" + i.ToString), GUI.Controls.TELTANORTextBox)
                sb.Append(c.Text.PadRight(3, " "c))
            Next
            For i = 1 To 10
                c = CType(.GroupBox1.Controls("txtResc" + i.ToString), GUI.Controls.TELTANORTextBox)
                sb.Append(c.Text.PadRight(4, " "c))
            Next
            For i = 1 To 10
                c = CType(.GroupBox1.Controls("txtSite" + i.ToString), GUI.Controls.TELTANORTextBox)
                sb.Append(c.Text.PadRight(4, " "c))
            Next
            For i = 1 To 10
                c = CType(.GroupBox1.Controls("txtCat" + i.ToString), GUI.Controls.TELTANORTextBox)
                sb.Append(c.Text.PadRight(2, " "c))
            Next

        End With
        Return sb.ToString
    End Function

    ''' <summary>
    ''' The drop-down is bound first so that cboUpdate has its "N" selection before the sample field
    ''' values are filled in.
    ''' </summary>
    Private Sub ucFAS500_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadDropDowns()
        Try
            Me.txtAge.Text = "10"
            Me.txtAmt.Text = "0005000"
            Me.txtDisp.Text = "07"
            Me.txtWaste1.Text = "28"
            Me.txtRC1.Text = "213"
            Me.txtResc1.Text = "9727"
            Me.txtResc2.Text = "9734"
            Me.txtResc3.Text = "4124"
            Me.txtResc4.Text = "6010"
            Me.txtSite1.Text = "0309"
            Me.txtCat1.Text = "10"
            Me.txtCat2.Text = "32"
            Me.txtCat3.Text = "90"
            Me.txtCat4.Text = "99"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Binds a two-row table, so the Value column supplies the single character written by GetData;
    ''' the function always returns an empty string.
    ''' </summary>
    Private Function LoadDropDowns() As String
        Dim t As New DataTable("dtUpdate")
        With t
            Dim r As DataRow
            .Clear()
            .Columns.Add("Value")
            .Columns.Add("Description")
            r = .NewRow
            r.Item("Value") = "N"
            r.Item("Description") = "Report only"
            .Rows.Add(r)

            r = .NewRow
            r.Item("Value") = "Y"
            r.Item("Description") = "Report and Update"
            .Rows.Add(r)
        End With
        With Me.cboUpdate
            .DataSource = t
            .DisplayMember = "Description"
            .ValueMember = "Value"
            .SelectedValue = "N"
        End With
        Return ""
    End Function
End Class
