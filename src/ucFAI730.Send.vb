' Builds an outgoing FAI730 message by joining a fixed header, zero-padded user fields, a
' credential block, a length field and the data returned by frmReport.FAI730.GetData, written back
' through msgSend.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls

Partial Public Class ucFAI730
    Inherits System.Windows.Forms.UserControl

    Public Shared ReadOnly Property MySize As Size
        Get
            Return New Size(915, 455)
        End Get
    End Property

    Public Shared Sub Send(ByRef msgSend As String)

        Dim strDiNo As String
        Dim strYear As String
        Dim strSite As String
        Dim strHead As String
        Dim credentials As String
        Dim strData As String
        Dim strDLen As String

        ' PadLeft only lengthens: "7" becomes "07", but a longer value is kept whole and shifts
        ' every later field.
        strDiNo = UserDiNo.PadLeft(2, "0"c)
        strYear = UserYear.PadLeft(2, "0"c)
        strSite = UserSite.PadLeft(4, "0"c)


        strHead = "FAI730" & "." & "!P" & "JFAS" & "." & "!P" & "ACT           "

        credentials = "USERNAME" & "PASSWORD" & "ACCOUNT1" & "PP"

        strData = frmReport.FAI730.GetData()
        ' The length field counts only strData, not the header.
        strDLen = CoreRoutines.GetFixedLengthString(strData.Length, 4, "0"c, False)

        msgSend = strHead & Space(8) & strDiNo & strSite & strYear & credentials & strDLen & strData

    End Sub

End Class
