Imports TELTANORSystem.GUI
Imports TELTANORSystem.GUI.Controls
Partial Public Class ucFAS200
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' This function will generate all the required fields (those that are not nullable) found in the GroupBox
    ''' control.
    ''' </summary>
    ''' <returns>An array of Control that represent the required fields.</returns>
    Friend Function GetRequiredFields() As Control()
        ' Stays Nothing when no control qualifies, so callers get Nothing rather than an empty
        ' array.
        Dim RequiredField() As Control = Nothing
        Dim i As Integer = 0
        For Each ctlControl As Control In Me.grpGroupBox.Controls
            ' A control counts only if it is visible, is not a TELTANORLabel, and its Tag is a
            ' String that trims to "R".
            If ctlControl.Tag IsNot Nothing AndAlso Not ctlControl.GetType Is GetType(TELTANORLabel) AndAlso _
                ctlControl.Visible = True AndAlso ctlControl.Tag.GetType Is GetType(String) AndAlso _
                Trim(CType(ctlControl.Tag, String)) = "R" Then
                ReDim Preserve RequiredField(i)
                RequiredField(i) = ctlControl
                i += 1
            End If
        Next ctlControl
        Return RequiredField
    End Function

    Private Sub TextBox_Enter(sender As Object, e As EventArgs)
        Dim textbox As TELTANORTextBox = TryCast(sender, TELTANORTextBox)
        If textbox IsNot Nothing Then
            textbox.SelectAll()
        End If
    End Sub
End Class
