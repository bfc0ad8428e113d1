' Stand-in for the vendor framework's custom-drawn message box: a modal box with the buttons of a
' MessageBoxButtons choice, each captioned with the text given for it, and the message aligned as
' asked. Show returns the DialogResult of the button pressed.
Namespace TELTANORSystem.CustomDrawing

    Public NotInheritable Class MessageBox
        Private Sub New()
        End Sub

        ''' <summary>
        ''' The icon and options arguments are never read, so this box shows no icon, unlike
        ''' WinForms MessageBox.Show, which draws the icon asked for.
        ''' </summary>
        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon,
                                    ByVal defaultButton As MessageBoxDefaultButton, ByVal okText As String, ByVal yesText As String, ByVal noText As String,
                                    ByVal cancelText As String, ByVal abortText As String, ByVal retryText As String, ByVal ignoreText As String,
                                    ByVal options As Integer, ByVal owner As IWin32Window, ByVal textAlign As ContentAlignment) As DialogResult
            Dim results As DialogResult()
            Select Case buttons
                Case MessageBoxButtons.OKCancel : results = {DialogResult.OK, DialogResult.Cancel}
                Case MessageBoxButtons.AbortRetryIgnore : results = {DialogResult.Abort, DialogResult.Retry, DialogResult.Ignore}
                Case MessageBoxButtons.YesNoCancel : results = {DialogResult.Yes, DialogResult.No, DialogResult.Cancel}
                Case MessageBoxButtons.YesNo : results = {DialogResult.Yes, DialogResult.No}
                Case MessageBoxButtons.RetryCancel : results = {DialogResult.Retry, DialogResult.Cancel}
                Case Else : results = {DialogResult.OK}
            End Select
            Dim captions As New Dictionary(Of DialogResult, String) From {
                {DialogResult.OK, okText}, {DialogResult.Yes, yesText}, {DialogResult.No, noText}, {DialogResult.Cancel, cancelText},
                {DialogResult.Abort, abortText}, {DialogResult.Retry, retryText}, {DialogResult.Ignore, ignoreText}}
            Using frm As New Form With {.Text = caption, .Name = "CustomMessageBox", .FormBorderStyle = FormBorderStyle.FixedDialog, .MinimizeBox = False,
                                        .MaximizeBox = False, .StartPosition = FormStartPosition.CenterScreen, .ClientSize = New Size(420, 120), .ShowInTaskbar = False}
                frm.Controls.Add(New Label With {.Text = text, .TextAlign = textAlign, .Location = New Point(12, 12), .Size = New Size(396, 60)})
                For i As Integer = 0 To results.Length - 1
                    Dim btn As New Button With {.Text = captions(results(i)), .DialogResult = results(i), .Name = "btn" & results(i).ToString(),
                                                .Size = New Size(80, 26), .Location = New Point(420 - (results.Length - i) * 90, 84)}
                    frm.Controls.Add(btn)
                    If i = CInt(defaultButton) \ &H100 Then frm.AcceptButton = btn
                    If results(i) = DialogResult.Cancel OrElse results.Length = 1 Then frm.CancelButton = btn
                Next
                Return frm.ShowDialog(owner)
            End Using
        End Function
    End Class

End Namespace
