' Builds one fixed-width request for the FAI210 report from the fields of this input panel, and
' fills its inventory-set list. Send is shared and reads the form-level instance frmReport.FAI210
' through GetData, so it works with no instance of its own. It prefixes the field text with a
' function code, user division, site, year, access block and a four-character data length.
' LoadInvSets runs on Load, fills the _InvSets cache once and then rebuilds the combo box from it.
Imports System.Text
Imports TELTANORSystem.Databases
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.TELTANORNetBase

Public Class ucFAI210

#Region "Private Variables"
    ''' <summary>
    ''' Set on the first entry scanned, so an empty source leaves it false and the next load scans
    ''' again.
    ''' </summary>
    Private _GotInvSets As Boolean = False
    ''' <summary>
    ''' Keyed by inventory-set code, so combo items come out sorted by code and a repeated code is
    ''' refused.
    ''' </summary>
    Private _InvSets As SortedDictionary(Of String, String) = New SortedDictionary(Of String, String)
#End Region

#Region "Properties"
    Public Shared ReadOnly Property MySize() As Size
        Get
            Return New Size(715, 225)
        End Get
    End Property
#End Region

#Region "Public Methods"
    Public Sub ClearField()
        With Me
            .qtxtReportName.Clear()
            .qtxtFile1.Clear()
            .qtxtFile2.Clear()
            .qtxtFile3.Clear()
            .qtxtFile4.Clear()
            .qtxtFile5.Clear()
            .qtxtFile6.Clear()
            .qtxtFile7.Clear()
            .qtxtFile8.Clear()
            .qtxtFile9.Clear()
            .qtxtFile10.Clear()
            .qtxtGroup.Clear()
            ' Empty combo text makes GetData send blanks for the set and the mode.
            .qcboInvSet.Text = ""
            .qcboUpMode.Text = ""
        End With
    End Sub

    ''' <summary>
    ''' Header order is division, site, then year. PadLeft only widens, so division "5" becomes "05"
    ''' but a longer value is not cut.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim diNo As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim yr As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim site As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim sFunID As String = "FAI210.!PJFAS.!PACT           "
        Dim strAccess As String = "USERNAMEPASSWORDACCOUNT1PP"

        Dim strData As String = frmReport.FAI210.GetData()
        ' The length field is four characters, zero-filled, and counts only the data part.
        Dim strDataLength As String = GetFixedLengthString(strData.Length, 4, "0"c, False)

        msgSend = sFunID & Space(8) & diNo & site & yr & strAccess & strDataLength & strData
    End Sub
#End Region

#Region "Private Method"
    ''' <summary>
    ''' Reads the controls of frmReport.FAI210, not of this instance. Field widths are fixed: title
    ''' 30, each file and the group 8, inventory set 6, mode 1, giving 125 characters in all.
    ''' </summary>
    Private Function GetData() As String
        Dim strData As New StringBuilder(2000)
        With strData
            .Append(GetFixedLengthString(frmReport.FAI210.qtxtReportName.Text, 30, " "c, True))
            .Append(GetFixedLengthString(frmReport.FAI210.qtxtFile1.Text, 8, " "c, True))
            .Append(GetFixedLengthString(frmReport.FAI210.qtxtFile2.Text, 8, " "c, True))
            .Append(GetFixedLengthString(frmReport.FAI210.qtxtFile3.Text, 8, " "c, True))
            .Append(GetFixedLengthString(frmReport.FAI210.qtxtFile4.Text, 8, " "c, True))
            .Append(GetFixedLengthString(frmReport.FAI210.qtxtFile5.Text, 8, " "c, True))
            .Append(GetFixedLengthString(frmReport.FAI210.qtxtFile6.Text, 8, " "c, True))
            .Append(GetFixedLengthString(frmReport.FAI210.qtxtFile7.Text, 8, " "c, True))
            .Append(GetFixedLengthString(frmReport.FAI210.qtxtFile8.Text, 8, " "c, True))
            .Append(GetFixedLengthString(frmReport.FAI210.qtxtFile9.Text, 8, " "c, True))
            .Append(GetFixedLengthString(frmReport.FAI210.qtxtFile10.Text, 8, " "c, True))
            .Append(GetFixedLengthString(frmReport.FAI210.qtxtGroup.Text, 8, " "c, True))
            ' Six spaces keep the mode character at its fixed offset when no set is chosen.
            If frmReport.FAI210.qcboInvSet.Text <> "" Then
                .Append(GetFixedLengthString(frmReport.FAI210.qcboInvSet.Text, 6, " "c, True))
            Else
                .Append(Space(6))
            End If

            ' "2 - Update and report" yields "2".
            If frmReport.FAI210.qcboUpMode.Text <> "" Then
                .Append(Strings.Left(frmReport.FAI210.qcboUpMode.Text, 1))
            Else
                .Append(" ")
            End If
        End With

        Return strData.ToString
    End Function

    ''' <summary>
    ''' Only digits 0 to 9 pass. Backspace (code 8) is let through again after the first test blocks
    ''' it.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If

        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
#End Region

    Private Sub ucFAI210_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadInvSets()
    End Sub

    Private Sub TextBox_Enter(sender As Object, e As EventArgs)
        ' Other control types are ignored.
        Dim sel As TELTANORSystem.GUI.Controls.TELTANORTextBox = TryCast(sender, TELTANORSystem.GUI.Controls.TELTANORTextBox)
        If sel IsNot Nothing Then
            sel.SelectAll()
        End If
    End Sub

    Private Sub LoadInvSets()
        ' The source dictionary is read only once per instance, but the combo box is cleared and
        ' refilled on every call.
        If Not _GotInvSets Then
            If _FASSETInvSetDictionary IsNot Nothing Then
                Dim sel As New FASSET.M_INV_SET
                For Each entry As KeyValuePair(Of String, IMasterfileRetriever) In _FASSETInvSetDictionary
                    Try
                        sel = DirectCast(entry.Value, FASSET.M_INV_SET)
                        ' Division numbers compare as integers, so " 3" matches "03". A
                        ' non-numeric value, a wrong entry type or a duplicate code throws, and
                        ' the entry is skipped.
                        If CInt(sel.DiNo.Trim) = CInt(TELTANORClass.UserDiNo) Then
                            _InvSets.Add(sel.InvSet, sel.InvSetDesc)
                        ElseIf __AllInvSets And EntryPoint.IsDevMode Then
                            _InvSets.Add(sel.InvSet, sel.InvSetDesc)
                        End If
                    Catch ex As Exception
                        'missing invset code. avoid crashes
                    End Try
                    _GotInvSets = True
                Next
            End If
        End If
        Dim fa As KeyValuePair(Of String, String)
        qcboInvSet.Items.Clear()
        For Each fa In _InvSets
            Try
                ' Items read "code - description", and GetData sends the whole text cut to six
                ' characters.
                qcboInvSet.Items.Add(fa.Key & " - " & fa.Value)
            Catch ex As Exception
                'a single corrupt record is no cause to not proceed
            End Try
        Next
    End Sub
End Class
