Imports System.Text
Imports QSSSystem.QSSNetBase
Imports QSSSystem.ConstantsAndStructures
Public Class ucFAI004

    ''' <summary>
    ''' Must match the designer size of 540 by 130, or hosts that size the panel from this value
    ''' will clip or pad it.
    ''' </summary>
    Public Shared ReadOnly Property MySize() As Size
        Get
            Return New Size(540, 130)
        End Get
    End Property

#Region "Base Control Methods"

    Public Sub ClearField()
        Me.qcboMode.Text = ""
    End Sub

    ''' <summary>
    ''' Builds the fixed-format request in this order: job file, 8 spaces, division (2), site (4), year
    ''' (2), credentials, a 4-digit byte count, then the parameters. PadLeft only pads, so a longer
    ''' value is not cut and shifts every later field.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim district As String = QSSSystem.QSSNetBase.QSSClass.UserDiNo.PadLeft(2, "0"c)
        Dim Year As String = QSSSystem.QSSNetBase.QSSClass.UserYear.PadLeft(2, "0"c)
        Dim Site As String = QSSSystem.QSSNetBase.QSSClass.UserSite.PadLeft(4, "0"c)
        Dim jobFile As String = "FAI004.!PJFAS.!PACT           "
        Dim credentials As String = "USERNAMEPASSWORDACCOUNT1PP"
        ' Reads through the default frmReport instance rather than Me.
        Dim ReportParameters As String = My.Forms.frmReport.FAI004.GetData
        ' The count is the parameter length zero-filled to 4 digits. For example, "2" gives
        ' "0001", and an empty selection gives "0000".
        Dim ByteCount As String = QSSSystem.QSSNetBase.CoreRoutines.GetFixedLengthString(ReportParameters.Length, 4, "0"c, False)  'must equal 4 byte length
        msgSend = jobFile + Space(8) + district + Site + Year + credentials + ByteCount + ReportParameters
    End Sub

    Private Function GetData() As String
        Dim sb As New StringBuilder(2000)
        ' Only the leading option digit is sent. For example, "2 - Resynch barcode with tag
        ' numbers" gives "2".
        sb.Append(Strings.Left(My.Forms.frmReport.FAI004.qcboMode.Text, 1))
        Return sb.ToString
    End Function

#End Region


#Region "Parameter Fields Validation Events"

    ''' <summary>
    ''' Allows only the digits 0 to 9 (codes 48 to 57). Backspace (code 8) is let through afterward
    ''' so editing still works.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

#End Region

    Private Sub ucFAI004_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ' ----------------------------------------------------------------------------------------------------------------------
    '                                                          F U N C T I O N S
    ' ----------------------------------------------------------------------------------------------------------------------

    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim selText As QSSSystem.GUI.Controls.QSSTextBox
        selText = TryCast(sender, QSSSystem.GUI.Controls.QSSTextBox)
        If selText IsNot Nothing Then
            selText.SelectAll()
        End If
    End Sub

End Class
