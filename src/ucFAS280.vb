' Turns the FAS280 screen's report-name entry into a request string. GetData pads the name to a
' 30-character body. The shared Send reads that body through frmReport.FAS280, zero-fills the user
' DiNo, site and year, and lays out the job name, spacing, those codes, a literal block, a
' four-character length and the body in that order. GetRequiredFields supports validation by
' collecting controls tagged "R".
Imports TELTANORSystem.GUI
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetDatabases
Partial Public Class ucFAS280

    Public Shared ReadOnly Property MySize() As System.Drawing.Size
        Get
            Return New Size(543, 168)
        End Get
    End Property

    ''' <summary>
    ''' Clear all editable fields on screen.
    ''' </summary>
    Public Sub ClearField()
        Me.qtxtReportName.Clear()
    End Sub

    Public Shared Sub Send(ByRef msgSend As String)
        Dim DINO As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim yr As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim site As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim jobFile As String = "FAS280.!PJFAS.!PACT           "
        Dim credentials As String = "USERNAMEPASSWORDACCOUNT1PP"
        ' Send is shared, so it reaches the body through the frmReport.FAS280 instance; whatever
        ' that screen holds at this moment is what gets sent.
        Dim msgdata As String = frmReport.FAS280.GetData()
        Dim dataLength As String = CoreRoutines.GetFixedLengthString(msgdata.Length, 4, "0"c, False)
        msgSend = jobFile & Space(8) & DINO & site & yr & credentials & dataLength & msgdata
    End Sub

    Private Function GetData() As String
        Dim builder As New System.Text.StringBuilder(2000)

        builder.Append(CoreRoutines.GetFixedLengthString(frmReport.FAS280.qtxtReportName.Text, 30, " "c, True))

        Return builder.ToString
    End Function

    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then e.Handled = False
    End Sub

    Private Sub ucFAS280_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' This function will generate all the required fields (those that are not nullable) found in the GroupBox
    ''' control.
    ''' </summary>
    ''' <returns>An array of Control that represent the required fields.</returns>
    Friend Function GetRequiredFields() As Control()
        Dim RequiredField() As Control = Nothing
        Dim i As Integer = 0
        For Each ctlControl As Control In Me.grpGroupBox.Controls
            ' Checks short-circuit left to right: Tag is tested for Nothing and for being a String
            ' before it is cast and trimmed, so a tag of " R " also qualifies.
            If ctlControl.Tag IsNot Nothing AndAlso Not ctlControl.GetType Is GetType(TELTANORLabel) AndAlso _
                ctlControl.Visible = True AndAlso ctlControl.Tag.GetType Is GetType(String) AndAlso _
                Trim(CType(ctlControl.Tag, String)) = "R" Then
                ReDim Preserve RequiredField(i)
                RequiredField(i) = ctlControl
                i += 1
            End If
        Next ctlControl
        ' Nothing comes back when no visible tagged control exists, so callers must test for it
        ' before looping.
        Return RequiredField
    End Function

    Private Sub TextBox_Enter(sender As Object, e As EventArgs)
        Dim textbox As TELTANORTextBox = TryCast(sender, TELTANORTextBox)
        If textbox IsNot Nothing Then
            textbox.SelectAll()
        End If
    End Sub

End Class
