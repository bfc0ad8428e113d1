' Resets this report's criteria controls to their defaults and builds the fixed-width request
' message for it. ClearField finds each numbered control inside grpGroupBox by building its name,
' so every count must match the controls on the form. Send is Shared and reads its data from the
' default frmReport form's FAS127 instance, not from the instance it is called on.
Imports TELTANORSystem.GUI.Controls
Imports QSSSystem.QSSNetBase

Partial Public Class ucFAS127
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' A new Size of 903 by 462 is returned on every read.
    ''' </summary>
    Public Shared ReadOnly Property MySize() As Size
        Get
            Return New Size(903, 462)
        End Get
    End Property

    Public Sub ClearField()
        Dim intLoop As Integer

        Me.qtxtReportName.Clear()
        Me.qdtpPeriodEnd.ClearDate()
        ' Defaults after a clear are a skip-less-than value of 5000 and order "1".
        Me.qtxtSkipLessThan.Text = "5000"
        Me.qcmbOrder.SelectedValue = "1"
        For intLoop = 1 To 6
            ' Names are built as prefix plus number, such as "qcmbPrimarySort3"; a missing name
            ' yields Nothing and a control of another type makes DirectCast throw.
            DirectCast(Me.grpGroupBox.Controls("qcmbPrimarySort" & intLoop.ToString), TELTANORComboBox).SelectedValue = "  "
        Next intLoop
        ' Ten category ranges, seven function, location and fund ranges, and eight local, state
        ' and federal ranges.
        For intLoop = 1 To 10
            DirectCast(Me.grpGroupBox.Controls("qtxtCatFrom" & intLoop.ToString), TELTANORTextBox).Clear()
            DirectCast(Me.grpGroupBox.Controls("qtxtCatTo" & intLoop.ToString), TELTANORTextBox).Clear()
        Next intLoop
        For intLoop = 1 To 7
            DirectCast(Me.grpGroupBox.Controls("qtxtFunctionFrom" & intLoop.ToString), TELTANORTextBox).Clear()
            DirectCast(Me.grpGroupBox.Controls("qtxtFunctionTo" & intLoop.ToString), TELTANORTextBox).Clear()
            DirectCast(Me.grpGroupBox.Controls("qtxtLocationFrom" & intLoop.ToString), TELTANORTextBox).Clear()
            DirectCast(Me.grpGroupBox.Controls("qtxtLocationTo" & intLoop.ToString), TELTANORTextBox).Clear()
            DirectCast(Me.grpGroupBox.Controls("qtxtGLFundFrom" & intLoop.ToString), TELTANORTextBox).Clear()
            DirectCast(Me.grpGroupBox.Controls("qtxtGLFundTo" & intLoop.ToString), TELTANORTextBox).Clear()
        Next intLoop
        For intLoop = 1 To 8
            DirectCast(Me.grpGroupBox.Controls("qtxtLocalFrom" & intLoop.ToString), TELTANORTextBox).Clear()
            DirectCast(Me.grpGroupBox.Controls("qtxtLocalTo" & intLoop.ToString), TELTANORTextBox).Clear()
            DirectCast(Me.grpGroupBox.Controls("qtxtStateFrom" & intLoop.ToString), TELTANORTextBox).Clear()
            DirectCast(Me.grpGroupBox.Controls("qtxtStateTo" & intLoop.ToString), TELTANORTextBox).Clear()
            DirectCast(Me.grpGroupBox.Controls("qtxtFederalFrom" & intLoop.ToString), TELTANORTextBox).Clear()
            DirectCast(Me.grpGroupBox.Controls("qtxtFederalTo" & intLoop.ToString), TELTANORTextBox).Clear()
        Next intLoop

    End Sub
    ''' <summary>
    ''' The finished message is handed back through the ByRef msgSend argument.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim msgHeader As String
        Dim userDiNo As String
        Dim userYear As String
        Dim userSite As String
        Dim credentials As String
        Dim msgData As String
        Dim msgLength As String

        ' PadLeft only widens, so "7" becomes "07", but a longer value keeps its length and shifts
        ' every later field.
        userDiNo = QSSSystem.QSSNetBase.QSSClass.UserDiNo.PadLeft(2, "0"c)
        userYear = QSSSystem.QSSNetBase.QSSClass.UserYear.PadLeft(2, "0"c)
        userSite = QSSSystem.QSSNetBase.QSSClass.UserSite.PadLeft(4, "0"c)
        msgHeader = "FAS127.!PJFAS.!PACT           "
        credentials = "USERNAMEPASSWORDACCOUNT1PP"

        ' GetData runs on the default form instance, so any unsaved edits on another instance are
        ' not included.
        msgData = My.Forms.frmReport.FAS127.GetData()
        ' Counts only msgData, not the header, user or credentials blocks. A data length of 37
        ' gives "0037".
        msgLength = CoreRoutines.GetFixedLengthString(msgData.Length, 4, "0"c, False)
        ' The order of concatenation is the fixed-width layout: header, 8 spaces, district, site,
        ' year, credentials block, length, data.
        msgSend = msgHeader & Space(8) & userDiNo & userSite & userYear & credentials & msgLength & msgData

    End Sub

End Class
