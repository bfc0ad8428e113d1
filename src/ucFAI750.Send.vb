' Builds the outgoing FAI750 request string and exposes a fixed 900 by 485 control size; Send
' concatenates a fixed job field, eight spaces, zero-padded DiNo, site and year values, a
' credentials block, a four-character length, then the report data.
Partial Public Class ucFAI750
	Inherits System.Windows.Forms.UserControl

#Region " MyClass Constants "
	Public Shared ReadOnly Property MySize() As Size
		Get
			Return New Size(900, 485)
		End Get
	End Property 'MySize
#End Region

#Region " MyClass Variables "
	Public Shared Sub Send(ByRef msgSend As String)
		Dim strDiNo As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"c)
		Dim strYear As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0"c)
		Dim strSite As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
		Dim jobFile As String = "FAI750.!PJFAS.!PACT           "
		Dim credentials As String = "USERNAMEPASSWORDACCOUNT1PP"
		Dim strData As String = My.Forms.frmReport.FAI750.GetData()
		Dim strLen As String = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(strData.Length, 4, "0"c, False)
		' Concatenation order sets each field's position, and msgSend is ByRef, so the caller
		' receives the built string.
		msgSend = jobFile + Space(8) + strDiNo + strSite + strYear + credentials + strLen + strData
	End Sub
#End Region

End Class
