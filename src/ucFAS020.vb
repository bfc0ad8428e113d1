' Builds the request message for the FAS020 report from a single report-name box, and also
' provides helpers for entry on that box: a digit-only key filter, select-on-focus and a scan for
' required fields. Send is shared, so it reaches the control through frmReport.FAS020 and calls
' that instance's GetData for the payload before adding the header fields.
Option Explicit On
Option Strict On

Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass

Public Class ucFAS020

    Public Shared ReadOnly Property MySize() As Size
        Get
            Return New System.Drawing.Size(543, 168)
        End Get
    End Property

    Public Sub ClearField()
        Me.qtxtReportName.Clear()
    End Sub

    ''' <summary>
    ''' Shared, so it reads from the frmReport.FAS020 instance rather than Me, and that instance
    ''' must exist first. The message is the job file name, 8 spaces, district, site, year, the
    ''' 26-character credentials, the 4-digit data length, then the data.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        ' PadLeft only pads and never truncates: a district of "7" becomes "07", but a
        ' three-character value stays three characters long and shifts every field after it.
        Dim DiNo As String = UserDiNo.PadLeft(2, "0"c)
        Dim strYear As String = UserYear.PadLeft(2, "0"c)
        Dim strSite As String = UserSite.PadLeft(4, "0"c)
        Dim jobFile As String = "FAS020" & ".!P" & "JFAS" & ".!P" & "ACT           "
        Dim credentials As String = "USERNAME" & "PASSWORD" & "ACCOUNT1" & "PP"
        Dim data As String = frmReport.FAS020.GetData
        Dim dataLength As String = CoreRoutines.GetFixedLengthString(data.Length, 4, "0"c, False)

        msgSend = jobFile _
                & Space(8) _
                & DiNo _
                & strSite _
                & strYear _
                & credentials _
                & dataLength _
                & data

    End Sub

    Private Function GetData() As String

        Dim sb As New System.Text.StringBuilder(2000)

        ' The report name is the only payload field, passed to GetFixedLengthString with width 30
        ' and a space pad.
        sb.Append(CoreRoutines.GetFixedLengthString(frmReport.FAS020.qtxtReportName.Text, 30, " "c, True))

        Return sb.ToString

    End Function

    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Codes 48 to 57 are the digits '0' to '9', so '5' (53) passes and 'a' (97) is blocked;
        ' backspace (8) is blocked here and allowed again by the next check.
        Select Case Asc(e.KeyChar)
            Case Is < 48, Is > 57
                e.Handled = True
        End Select
        If Asc(e.KeyChar) = Keys.Back Then e.Handled = False
    End Sub

    Private Sub ucFAS020_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Friend Function GetRequiredFields() As Windows.Forms.Control()

        Dim ctrlCollection() As Windows.Forms.Control = Nothing
        Dim strRequired As String
        Dim intCount As Integer = 0

        ' Only direct children of grpGroupBox are scanned, and a control counts when its String
        ' tag is "R" after trimming; labels are skipped by exact type match, so a subclass of
        ' TELTANORLabel is not skipped.
        For Each ctrl As Windows.Forms.Control In grpGroupBox.Controls
            If ctrl.Tag Is Nothing Then Continue For
            If ctrl.GetType = GetType(TELTANORSystem.GUI.Controls.TELTANORLabel) Then Continue For
            If Not ctrl.Visible Then Continue For
            If ctrl.Tag.GetType Is GetType(String) Then
                strRequired = CStr(ctrl.Tag)
                If Trim(strRequired) = "R" Then
                    ReDim Preserve ctrlCollection(intCount)
                    ctrlCollection(intCount) = ctrl
                    intCount += 1
                End If
            End If
        Next

        ' Returns Nothing rather than an empty array when no control matches, so callers must
        ' check for it before use.
        Return ctrlCollection

    End Function

    Private Sub TextBox_Enter(sender As Object, e As EventArgs)
        ' Any sender that is not a TELTANORTextBox is ignored.
        Dim txt As TELTANORSystem.GUI.Controls.TELTANORTextBox = TryCast(sender, TELTANORSystem.GUI.Controls.TELTANORTextBox)
        If txt IsNot Nothing Then
            txt.SelectAll()
        End If
    End Sub

End Class
