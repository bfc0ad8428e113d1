Imports TELTANORSystem
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls

Imports System.Windows.Forms
Imports System.Text

Public Class ucFAI310


    ''' <summary>
    ''' Matches the 610 x 145 size set in the designer, so callers can size the host before the
    ''' panel loads.
    ''' </summary>
    Public Shared ReadOnly Property MySize() As Size

        Get
            Return New Size( _
            610, _
             145)
        End Get
    End Property

    Public Sub ClearField()

        qtxtReportName.Clear()

        ' clear the inventory set
        ' -----------------------

        qcboInvSet.Text = ""

        ' clear the mode
        ' --------------
        qcboUpMode.Text = ""

    End Sub

    Public Shared Sub Send(ByRef msgSend As String)

        Dim szData As String
        ' The job file field is 30 characters: the code plus trailing spaces.
        Dim jobFile As String = "FAI310.!PJFAS.!PACT           "
        Dim szDataLen As String
        Dim credentials As String = "USERNAMEPASSWORDACCOUNT1PP"



        ' PadLeft only pads, so a longer value is not cut and would shift every later field.
        Dim szDiNo As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim szYear As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim szSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)

        szData = frmReport.FAI310.GetData
        ' Length of the data block as 4 digits, zero-filled. GetData returns 30 + 6 + 1
        ' characters, so this is "0037".
        szDataLen = TELTANORNetBase.CoreRoutines.GetFixedLengthString(szData.Length, 4, "0"c, False)


        ' Field order is fixed for the host: job file, 8 spaces, division, site, year,
        ' credentials, data length, data.
        msgSend = jobFile & Space(8) & szDiNo & szSite & szYear & credentials & szDataLen & szData

    End Sub
    Private Function GetData() As String

        ' collect the report's parameters and build the data message
        ' return a filled string containing the data to send 

        Dim mStrBuilder As New StringBuilder(2000)
        With mStrBuilder

            ' Data layout is report name (30), inventory set (6), mode (1).
            .Append(TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.FAI310.qtxtReportName.Text, 30, " "c, True))

            If frmReport.FAI310.qcboInvSet.Text <> "" Then
                ' Items read "code - description", so the first six characters carry the set code.
                .Append(Microsoft.VisualBasic.Left(frmReport.FAI310.qcboInvSet.Text, 6))
            Else
                .Append(Space(6))
            End If

            If frmReport.FAI310.qcboUpMode.Text <> "" Then
                ' Only the leading digit of "1 - Report only" or "2 - Update and report" is sent.
                .Append(Microsoft.VisualBasic.Left(frmReport.FAI310.qcboUpMode.Text, 1))
            Else
                .Append(Space(1))
            End If

        End With

        Return mStrBuilder.ToString

    End Function

    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        ' Only digits 0-9 pass, and backspace is let through below.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = Keys.Back Then e.Handled = False

    End Sub

    Private Sub ucFAI310_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadInvSets()
    End Sub

    'select the whole text of the entered textbox
    Private Sub TextBox_Enter(sender As Object, e As EventArgs)
        Dim t As TELTANORTextBox = TryCast(sender, TELTANORTextBox)
        If t IsNot Nothing Then
            t.SelectAll()
        End If
    End Sub
#Region " Invset "
    ' Inventory Sets
    ' --------------
    Private _GotInvSets As Boolean = False

    Private _InvSets As New SortedDictionary(Of String, String)
    Private Sub LoadInvSets()


        ' Inventory Sets

        'Try To Load/Refresh the Inventory Sets Dictionnary

        If (_GotInvSets = False) AndAlso (_FASSETInvSetDictionary IsNot Nothing) Then

            Dim mM_INV_SET As New Databases.FASSET.M_INV_SET

            For Each myEntry As KeyValuePair(Of String, TELTANORNetBase.IMasterfileRetriever) In _FASSETInvSetDictionary

                With myEntry

                    Try

                        mM_INV_SET = CType(.Value, TELTANORSystem.Databases.FASSET.M_INV_SET)

                        ' Compared as integers so that "01" and "1" match. A non-numeric value
                        ' throws and is skipped by the Catch.
                        If CInt(mM_INV_SET.DiNo.Trim) = CInt(TELTANORClass.UserDiNo) Then
                            ' Standard Case : For Current Dino 

                            Me._InvSets.Add(mM_INV_SET.InvSet, mM_INV_SET.InvSetDesc)

                        ElseIf __AllInvSets And EntryPoint.IsDevMode Then
                            ' extended Case for DEV mode and __AllInvSets is checked
                            ' When working in DEV mode we need ( if enabled ) to have access to other Dino Inventory Sets

                            Me._InvSets.Add(mM_INV_SET.InvSet, mM_INV_SET.InvSetDesc)

                        End If

                    Catch ex As Exception

                        'Do Nothing

                    End Try

                End With

                'Mark _InvSets as refreshed

                _GotInvSets = True

            Next

        End If

        qcboInvSet.Items.Clear()

        For Each myInvSet As KeyValuePair(Of String, String) In Me._InvSets

            With myInvSet

                Try
                    Me.qcboInvSet.Items.Add(.Key & " - " & .Value)

                Catch ex As Exception

                End Try

            End With

        Next

    End Sub

#End Region
End Class
