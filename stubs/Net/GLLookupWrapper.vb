' Stand-in for the vendor framework's GL account lookup: a plain dialog listing the accounts that
' accounts.txt holds for the district and year of the session; the chosen account (without
' delimiters) is left in AccountReturned for the caller's poll.
Namespace QSSSystem.QSSNetBase

    Public NotInheritable Class GLLookupWrapper
        Public Shared DontReturnAcct As Boolean
        Public Shared SessionID As String
        Public Shared UserDI As String
        Public Shared UserYR As String
        Public Shared UserSite As String
        Public Shared DATAName As String
        Public Shared AccountReturned As String = ""
        Private Shared _dialog As Form

        Private Sub New()
        End Sub

        ''' <summary>0 when the lookup can open; 1 while another lookup dialog is open.</summary>
        Public Shared Function InitLookup() As Integer
            If _dialog IsNot Nothing AndAlso Not _dialog.IsDisposed Then Return 1
            AccountReturned = ""
            Return 0
        End Function

        Public Shared Sub ShowLookUp(ByVal owner As IWin32Window)
            Dim list As New ListBox With {.Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9.0!)}
            Dim diYear As String = UserDI & UserYR
            For Each line As String In AppServer.ReadLines("accounts.txt")
                If line.StartsWith(diYear) AndAlso line.Length > 5 AndAlso line.Substring(4, 1) = "Y" Then list.Items.Add(Trim(line.Substring(5)))
            Next
            Dim ok As New Button With {.Text = "OK", .Dock = DockStyle.Bottom}
            _dialog = New Form With {.Text = "GL Account Lookup", .Size = New Size(320, 300), .StartPosition = FormStartPosition.CenterScreen}
            _dialog.Controls.Add(list)
            _dialog.Controls.Add(ok)
            Dim pick As Action = Sub()
                                     If list.SelectedItem Is Nothing Then Return
                                     If Not DontReturnAcct Then AccountReturned = CStr(list.SelectedItem)
                                     _dialog.Close()
                                 End Sub
            AddHandler ok.Click, Sub(s, e) pick()
            AddHandler list.DoubleClick, Sub(s, e) pick()
            _dialog.Show(owner)
        End Sub
    End Class

End Namespace
