' Copies ten set values between this control's text boxes and a non-modal set picker. Clicking the
' select button seeds a new picker with the current values, the picker's DataReturned event writes
' its returned array back into the boxes, and closing it detaches both handlers.
Option Explicit On

Partial Public Class ucFAI730
    Inherits System.Windows.Forms.UserControl

	''' <summary>
	''' Element i goes to box i+1, so the array needs at least ten entries; a shorter one throws
	''' part-way, leaving the earlier boxes already set.
	''' </summary>
	Private Sub LoadSelectedSites(pstrData() As String)
		qtxtSite01.Text = pstrData(0)
		qtxtSite02.Text = pstrData(1)
		qtxtSite03.Text = pstrData(2)
		qtxtSite04.Text = pstrData(3)
		qtxtSite05.Text = pstrData(4)
		qtxtSite06.Text = pstrData(5)
		qtxtSite07.Text = pstrData(6)
		qtxtSite08.Text = pstrData(7)
		qtxtSite09.Text = pstrData(8)
		qtxtSite10.Text = pstrData(9)
	End Sub
	Private Sub qbtnSetSel_Click(sender As Object, e As EventArgs) Handles qbtnInvSel.Click
		' Only one picker is open at a time; closing the earlier one detaches its handlers.
		If _InvSetSelForm IsNot Nothing AndAlso Not _InvSetSelForm.IsDisposed Then
			_InvSetSelForm.Close()
		End If
		_InvSetSelForm = New frmInvSetSel
		_InvSetSelForm.Data = GetSets()
		AddHandler _InvSetSelForm.DataReturned, AddressOf SetSelFormReturn
		AddHandler _InvSetSelForm.FormClosed, AddressOf SetSelFormClosed
		_InvSetSelForm.Show()
	End Sub
	Private Function GetSets() As String()
		Dim strSets() As String = {qtxtSet01.Text, _
								   qtxtSet02.Text, _
								   qtxtSet03.Text, _
								   qtxtSet04.Text, _
								   qtxtSet05.Text, _
								   qtxtSet06.Text, _
								   qtxtSet07.Text, _
								   qtxtSet08.Text, _
								   qtxtSet09.Text, _
								   qtxtSet10.Text}
		Return strSets
	End Function
	Private Sub SetSelFormReturn()
		Try
			' Detached before loading, so only the first array returned by this picker is applied
			' and later returns are ignored.
			RemoveHandler _InvSetSelForm.DataReturned, AddressOf SetSelFormReturn
		Catch ex As System.Exception
		End Try
		LoadSelectedSets(_InvSetSelForm.GetReturnArray)
	End Sub
	Private Sub SetSelFormClosed(sender As Object, e As FormClosedEventArgs)
		Try
			' Runs even if the return has already detached this handler, since any exception is
			' swallowed.
			RemoveHandler _InvSetSelForm.DataReturned, AddressOf SetSelFormReturn
		Catch ex As System.Exception
		End Try
		Try
			RemoveHandler _InvSetSelForm.FormClosed, AddressOf SetSelFormClosed
		Catch ex As System.Exception
		End Try
	End Sub
	''' <summary>
	''' Maps entries 0 to 9 onto boxes 01 to 10, with the same ten-entry requirement as the site
	''' loader.
	''' </summary>
	Private Sub LoadSelectedSets(pstrData() As String)
		qtxtSet01.Text = pstrData(0)
		qtxtSet02.Text = pstrData(1)
		qtxtSet03.Text = pstrData(2)
		qtxtSet04.Text = pstrData(3)
		qtxtSet05.Text = pstrData(4)
		qtxtSet06.Text = pstrData(5)
		qtxtSet07.Text = pstrData(6)
		qtxtSet08.Text = pstrData(7)
		qtxtSet09.Text = pstrData(8)
		qtxtSet10.Text = pstrData(9)
	End Sub
End Class
