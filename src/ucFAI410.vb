' A user control collects the parameters for the FAI410 report and turns them into a
' fixed-position request string. The parameters are a report name plus an inventory set, a
' disposition code and an update mode chosen from combos. On load, the two lookup combos are
' filled from shared masterfile dictionaries, cached in per-instance sorted dictionaries and shown
' as "Code - Name" entries. GetData reads the controls of frmReport's FAI410 instance and slices
' those entries by position, so the combo text format and the field widths must agree. Send then
' puts the user's district, site and year and the body length in front of that body.
Option Explicit On

Imports TELTANORSystem
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.Databases

Public Class ucFAI410    

#Region "  Class Methods  "

    ''' <summary>
    ''' Shared, so the size can be read without creating an instance.
    ''' </summary>
    Public Shared ReadOnly Property MySize() As Size
        Get
            Return New Size(650, 175)
        End Get
    End Property

    ''' <summary>
    ''' Only the shown text is blanked; the combo item lists are kept.
    ''' </summary>
    Public Sub ClearField()
        Me.qtxtReportName.Clear()
        Me.qcboUpMode.Text = ""
        Me.qcboDispCode.Text = ""
        Me.qcboInvSet.Text = ""
    End Sub

#End Region

#Region "  Sub Send "

    ''' <summary>
    ''' Because the method is Shared, it reads the form's FAI410 instance rather than Me, and
    ''' msgSend is overwritten with the whole request. Each user value is zero-padded on the left,
    ''' so district "7" becomes "07" and site "12" becomes "0012".
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        Dim sDI As String = TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim sYear As String = TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim sSite As String = TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)

        Dim jobFile As String = "FAI410" & ".!PJFAS.!PACT           "

        Dim vBody As String = My.Forms.frmReport.FAI410.GetData
        ' Zero-padded to 4 digits. The body is always 73 characters (30+6+6+30+1), so this gives
        ' "0073".
        Dim vLen As String = TELTANORNetBase.CoreRoutines.GetFixedLengthString(vBody.Length, 4, "0"c, False)

        ' Layout is job file, 8 blanks, district (2), site (4), year (2), a fixed 24-character
        ' literal, "PP", body length (4), body. Pad widths must stay as they are because the
        ' receiver reads by position.
        msgSend = jobFile & Space(8) & sDI & sSite & sYear & "USERNAMEPASSWORDACCOUNT1" & "PP" & vLen & vBody

    End Sub

#End Region

#Region "  Private Functions  "

    ''' <summary>
    ''' Fields are appended in order: name (30), inventory set (up to 6), disposition code and name
    ''' (36), update mode (1). Left returns fewer than 6 characters when the text is shorter, so
    ''' only the padded fields are sure of their width.
    ''' </summary>
    Private Function GetData() As String

        Dim sBuilder As New System.Text.StringBuilder(2000)

        With sBuilder
            .Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(My.Forms.frmReport.FAI410.qtxtReportName.Text, 30, " "c, True))
            If My.Forms.frmReport.FAI410.qcboInvSet.Text <> "" Then
                ' Keeps only the code part of a "Code - Description" entry, so "ABC123 - Office"
                ' gives "ABC123".
                .Append(Microsoft.VisualBasic.Left(My.Forms.frmReport.FAI410.qcboInvSet.Text, 6))
            Else
                .Append(Space(6)) 'invset
            End If
            If My.Forms.frmReport.FAI410.qcboDispCode.Text <> "" Then
                .Append(Microsoft.VisualBasic.Left(My.Forms.frmReport.FAI410.qcboDispCode.Text, 6))
                ' Skips the 6-character code and " - " of the "Code - Name" entry. The name field is
                ' then fixed at 30 characters.
                .Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(My.Forms.frmReport.FAI410.qcboDispCode.Text.Substring(9), 30, " "c, True))
            Else
                ' Blank 6-character code plus 30-character name keeps later fields at their
                ' offsets.
                .Append(Space(36)) 'disp code
            End If
            If My.Forms.frmReport.FAI410.qcboUpMode.Text <> "" Then
                ' The first character of the mode text serves as the one-character code.
                .Append(Microsoft.VisualBasic.Left(My.Forms.frmReport.FAI410.qcboUpMode.Text, 1))
            Else
                .Append(Space(1))
            End If
        End With

        GetData = sBuilder.ToString()

    End Function

    ''' <summary>
    ''' Lets only the digits 0 to 9 and backspace (code 8) through; any other key is marked handled,
    ''' so the text box ignores it.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then e.Handled = False
    End Sub

#End Region

#Region "  Private EventHandlers  "

    ''' <summary>
    ''' The combos are refilled on every load, but each masterfile walk runs once per instance, and
    ''' later loads rebuild the items from the cache.
    ''' </summary>
    Private Sub ucFAI410_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadInvSets()
        LoadDispCodes()

    End Sub

    ''' <summary>
    ''' Selecting all on entry lets typing replace the old value; senders of any other type are
    ''' ignored.
    ''' </summary>
    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim txt As TELTANORSystem.GUI.Controls.TELTANORTextBox = TryCast(sender, TELTANORSystem.GUI.Controls.TELTANORTextBox)
        If txt IsNot Nothing Then
            txt.SelectAll()
        End If
    End Sub
#End Region

    ' Load Invset into combo
#Region "  Load Invset "
    Private Sub LoadInvSets()

        Dim invset As FASSET.M_INV_SET = New FASSET.M_INV_SET()

        If Not _GotInvSets AndAlso Not _FASSETInvSetDictionary Is Nothing Then
            ' No need to redo if already done
            For Each gm As KeyValuePair(Of [String], TELTANORNetBase.IMasterfileRetriever) In _FASSETInvSetDictionary
                Try
                    invset = DirectCast(gm.Value, FASSET.M_INV_SET)

                    ' Districts are compared as integers, so "07" matches "7". A non-numeric
                    ' district, a failed cast or a repeated InvSet key throws, and the catch skips
                    ' that entry.
                    If CInt(invset.DiNo.Trim()) = CInt(TELTANORNetBase.TELTANORClass.UserDiNo) Then
                        _InvSets.Add(invset.InvSet, invset.InvSetDesc)
                    ElseIf __AllInvSets And EntryPoint.IsDevMode Then
                        _InvSets.Add(invset.InvSet, invset.InvSetDesc)
                    End If

                Catch ex As Exception
                    'Muting failure
                End Try
                ' The flag is set inside the loop, so an empty dictionary leaves it False and the
                ' walk is retried on the next load.
                _GotInvSets = True
            Next
        End If

        Me.qcboInvSet.Items.Clear()
        ' A SortedDictionary enumerates by key, so entries appear in code order.
        For Each kvp As KeyValuePair(Of String, String) In _InvSets
            Try
                Me.qcboInvSet.Items.Add(kvp.Key & " - " & kvp.Value)
            Catch ex As Exception
                'Muting fail
            End Try
        Next

    End Sub
#End Region

    ' Load Disposition codes into combo
#Region "  Load Disposition Codes "
    Private Sub LoadDispCodes()

        Dim reason As FASSET.DISP_REASON = New FASSET.DISP_REASON()

        If Not _GotDispCodes AndAlso Not _FASSETDispReasonDictionary Is Nothing Then
            ' No need to redo if already done
            For Each gm As KeyValuePair(Of [String], TELTANORNetBase.IMasterfileRetriever) In _FASSETDispReasonDictionary
                Try
                    reason = DirectCast(gm.Value, FASSET.DISP_REASON)

                    ' Add throws on a repeated code; the catch drops that entry and keeps the
                    ' first.
                    _DispCodes.Add(reason.Code, reason.Name.ToString)

                Catch ex As Exception
                    'Muting failure
                End Try
                _GotDispCodes = True
            Next
        End If

        Me.qcboDispCode.Items.Clear()
        For Each kvp As KeyValuePair(Of String, String) In _DispCodes
            Try
                ' GetData reads this "Code - Name" text at fixed offsets, so the separator must
                ' stay three characters long.
                Me.qcboDispCode.Items.Add(kvp.Key & " - " & kvp.Value)
            Catch ex As Exception
                'Muting fail
            End Try
        Next

    End Sub
#End Region

    ''' <summary>
    ''' Per-instance caches keyed by code, with the description as value.
    ''' </summary>
    Private _GotInvSets As Boolean = False
    Private _InvSets As SortedDictionary(Of String, String) = New SortedDictionary(Of String, String)()

    Private _GotDispCodes As Boolean = False
    Private _DispCodes As SortedDictionary(Of String, String) = New SortedDictionary(Of String, String)()

End Class
