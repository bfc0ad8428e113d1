' Builds the fixed-width request message for a report job from the entries of a report user
' control, and fills that control's inventory-set list. Send reads its values through the
' form-held instance frmReport.FAI510 rather than from a passed control, so that instance must be
' loaded and filled in before Send is called. LoadInvSets runs on Load. It scans the shared
' inventory-set dictionary once into a sorted per-instance cache, then rebuilds the combobox from
' that cache on every load.
Imports System.Text
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.Databases.Legacy.QSSACCOUNT
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports System.Collections.Generic
Imports TELTANORSystem.Databases.FASSET
Imports TELTANORSystem.TELTANORNetBase.MasterFileUtilities
Public Class ucFAI510
#Region "Public Shared Methods"

    Public Shared ReadOnly Property MySize() As Size
        Get
            Return New Size(650, 230)
        End Get
    End Property

    Public Sub ClearField()
        qtxtReportName.Clear()
        qcboUpMode.Text = ""
        qcboInvSet.Text = ""
    End Sub

    ''' <summary>
    ''' msgSend is overwritten with a header followed by the payload. The header holds the job name,
    ''' eight spaces, the two-digit division, the four-digit site, the two-digit year, the fixed
    ''' block and a four-character length.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim stDiNo As String
        Dim stYear As String
        Dim stSite As String
        Dim jobFile As String
        Dim credentials As String
        Dim strData As String
        Dim strLength As String

        'gather all data for transmission
        stDiNo = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        stYear = TELTANORClass.UserYear.PadLeft(2, "0"c)
        stSite = TELTANORClass.UserSite.PadLeft(4, "0"c)
        jobFile = "FAI510.!PJFAS.!PACT           "
        credentials = "USERNAMEPASSWORDACCOUNT1PP"
        strData = My.Forms.frmReport.FAI510.GetData()
        ' The length is the payload size padded with '0' to four characters. A payload with every
        ' field full is 30+6+1 = 37 characters.
        strLength = CoreRoutines.GetFixedLengthString(strData.Length, 4, "0"c, False)

        'format message
        msgSend = jobFile + Space(8) + stDiNo + stSite + stYear + credentials + strLength + strData
    End Sub

    ''' <summary>
    ''' The payload is the report name padded to 30 characters, then the set field, then the mode
    ''' field. A blank combobox adds spaces of the same width.
    ''' </summary>
    Private Function GetData() As String
        Dim strBuilder As StringBuilder

        strBuilder = New StringBuilder(2000)
        With strBuilder
            .Append(CoreRoutines.GetFixedLengthString(My.Forms.frmReport.FAI510.qtxtReportName.Text, 30, " "c, True))
            If My.Forms.frmReport.FAI510.qcboInvSet.Text <> "" Then
                ' Keeps only the leading six characters, which is where the key sits in the "key -
                ' description" items built by LoadInvSets.
                .Append(Strings.Left(My.Forms.frmReport.FAI510.qcboInvSet.Text, 6))
            Else
                .Append(Space(6))
            End If
            If My.Forms.frmReport.FAI510.qcboUpMode.Text <> "" Then
                .Append(Strings.Left(My.Forms.frmReport.FAI510.qcboUpMode.Text, 1))
            Else
                .Append(Space(1))
            End If
        End With

        Return strBuilder.ToString()
    End Function

#End Region

#Region "Form Methods and Events"

    ''' <summary>
    ''' Only the digits 0-9 and backspace (code 8) get through. Every other key is marked handled
    ''' and is dropped.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub ucFAI510_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        LoadInvSets()
    End Sub

    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim txtControl As TELTANORTextBox

        ' Senders that are not TELTANORTextBox are ignored.
        txtControl = TryCast(sender, TELTANORTextBox)
        If txtControl IsNot Nothing Then
            txtControl.SelectAll()
        End If

    End Sub

#End Region

#Region "Load Combobox"

    ''' <summary>
    ''' Prevents the shared dictionary from being rescanned on later loads of the same instance.
    ''' </summary>
    Private _GotInvSets As Boolean = False
    Private _InvSets As New SortedDictionary(Of String, String)
    Private Sub LoadInvSets()
        If _GotInvSets = False AndAlso _FASSETInvSetDictionary IsNot Nothing Then
            Dim _M_INV_SET As New M_INV_SET
            For Each item As KeyValuePair(Of String, IMasterfileRetriever) In _FASSETInvSetDictionary
                Try
                    _M_INV_SET = CType(item.Value, M_INV_SET)
                    ' Comparing as integers lets "01" match "1". A non-numeric DiNo throws, and
                    ' the Catch skips that entry.
                    If CInt(_M_INV_SET.DiNo.Trim()) = CInt(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo) Then
                        ' A duplicate key makes Add throw, so the first description stays.
                        _InvSets.Add(_M_INV_SET.InvSet, _M_INV_SET.InvSetDesc)
                    ElseIf __AllInvSets And EntryPoint.IsDevMode Then
                        '--------- use in development mode only - to load all inventory sets from all divisions only
                        _InvSets.Add(_M_INV_SET.InvSet, _M_INV_SET.InvSetDesc)
                    End If
                Catch ex As Exception
                    '-- do nothing - thrown by dictionary add function
                End Try
                ' Set inside the loop, so an empty dictionary leaves it False and the scan runs
                ' again on the next load.
                _GotInvSets = True
            Next
        End If

        '-------- Load inventory sets to combobox component
        qcboInvSet.Items.Clear()
        ' SortedDictionary enumerates in key order, so the list shows the sets sorted by code.
        For Each itm As KeyValuePair(Of String, String) In _InvSets
            Try
                qcboInvSet.Items.Add(itm.Key + " - " + itm.Value)
            Catch ex As Exception
                '-- do nothing
            End Try
        Next

    End Sub

#End Region

End Class
