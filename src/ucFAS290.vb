Imports System.Text
Imports QSSSystem.GUI.Controls
Imports QSSSystem.ConstantsAndStructures
Imports QSSSystem.QSSNetBase.QSSClass
Imports QSSSystem.QSSNetBase.CoreRoutines
Imports QSSSystem.GUI.UIControlsRoutines

Public Class ucFAS290

    ''' <summary>
    ''' Keep in step with the designer's Size of 543 by 168.
    ''' </summary>
    Public Shared ReadOnly Property MySize() As Size
        Get
            Return New Size(543, 168)
        End Get
    End Property
    Public Sub ClearField()

        Me.qtxtReportName.Clear()

    End Sub
    ''' <summary>
    ''' Builds the request in fixed order: job name, 8 spaces, district (2), site (4), year (2),
    ''' account block, 4-digit data length, then data. Changing any piece's width shifts every field
    ''' after it.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        ' PadLeft only widens; a longer value passes through whole and pushes later fields along.
        Dim UDino As String = QSSSystem.QSSNetBase.QSSClass.UserDiNo.PadLeft(2, "0"c)
        Dim UYear As String = QSSSystem.QSSNetBase.QSSClass.UserYear.PadLeft(2, "0"c)
        Dim site As String = QSSSystem.QSSNetBase.QSSClass.UserSite.PadLeft(4, "0"c)
        Dim JobName As String = "FAS290.!PJFAS.!PACT           "
        Dim Account As String = "USERNAMEPASSWORDACCOUNT1PP"
        ' Send is Shared, so the data always comes from the frmReport default instance's panel.
        Dim FASdata As String = My.Forms.frmReport.FAS290.GetData
        ' With the title fixed at 30 characters this is expected to read 0030.
        Dim FASdatalen As String = QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(FASdata.Length, 4, "0"c, False)
        msgSend = JobName & Space(8) & UDino & site & UYear & Account & FASdatalen & FASdata

    End Sub
    Private Function GetData() As String
        Dim SB As New StringBuilder(2000)
        ' Pads the title with spaces to 30 characters, matching the box's MaxLength of 30.
        SB.Append(QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(My.Forms.frmReport.FAS290.qtxtReportName.Text, 30, " "c, True))
        Return SB.ToString

    End Function
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Allows only entry of numbers
        If Asc(e.KeyChar) < &H30 Or Asc(e.KeyChar) > &H39 Then e.Handled = True
        '&H30-Zero, &H39-Nine

        ' Backspace character
        If Asc(e.KeyChar) = 8 Then e.Handled = False

    End Sub

    Private Sub ucFAS290_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Returns Nothing, not an empty array, when no control qualifies, so callers must check for
    ''' Nothing.
    ''' </summary>
    Friend Function GetRequiredFields() As Control()

        Dim Cnt As Integer = 0
        Dim ControlsArray() As Control = Nothing

        'Iterate through the controls collection returning the required fields
        For Each ctl As Control In Me.grpGroupBox.Controls
            'If there's a Tag value and the control is not at QSSLabel and is visible then
            'check if its type is a String, then examine
            'if the values is an "R" for required else skip it.
            'The Trim function must still be used in case the tag was initialized with a space.
            If Not ctl.Tag Is Nothing AndAlso Not ctl.GetType Is GetType(QSSLabel) AndAlso ctl.Visible AndAlso ctl.Tag.GetType Is GetType(String) _
             AndAlso Trim(CType(ctl.Tag, String)) = "R" Then
                ReDim Preserve ControlsArray(Cnt)
                ControlsArray(Cnt) = ctl
                Cnt += 1
            End If
        Next ctl
        Return ControlsArray 'Return the Array to the caller
    End Function
    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As EventArgs)

        Dim ctl As QSSTextBox = TryCast(sender, QSSTextBox)
        If Not ctl Is Nothing Then
            ctl.SelectAll()
        End If

    End Sub


End Class
