Imports System.Text
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.TELTANORNetBase

''' <summary>
''' Synchronize Barcode Report (FAI091): a title, up to ten inventory sets picked in frmInvSetSel,
''' and the update mode.
''' </summary>
Public Class ucFAI091

    ''' <summary>
    ''' The selector opened by the last button click, kept so the next click can close it and so
    ''' SetSelFormReturn can read its result.
    ''' </summary>
    Private _InvSetSelForm As frmInvSetSel

    Public Shared ReadOnly Property MySize() As Size
        Get
            ' Must match the size set in the designer.
            Return New Size(600, 200)
        End Get
    End Property

    Public Sub ClearField()
        qtxtReportName.Clear()
        ' A ten-element array of Nothing blanks every set box, since LoadSelectedSets reads
        ' indexes 0 to 9.
        LoadSelectedSets(New String(9) {})
        qcboUpMode.Text = ""
    End Sub

    ''' <summary>
    ''' Shared, so the data is read through frmReport.FAI091 rather than a calling instance.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim diNo As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim yr As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim site As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim sFunID As String = "FAI091.!PJFAS.!PACT           "
        Dim strAccess As String = "USERNAMEPASSWORDACCOUNT1PP"

        Dim strData As String = frmReport.FAI091.GetData()
        Dim strDataLength As String = GetFixedLengthString(strData.Length, 4, "0"c, False)

        ' Header order is division, site, then year. The 4-character length written before the
        ' data lets the 91-character body be measured.
        msgSend = sFunID & Space(8) & diNo & site & yr & strAccess & strDataLength & strData
    End Sub

    ''' <summary>Title 30, ten inventory sets of 6, mode 1: 91 characters.</summary>
    Private Function GetData() As String
        Dim strData As New StringBuilder(100)
        strData.Append(GetFixedLengthString(qtxtReportName.Text, 30, " "c, True))
        For Each setCode As String In GetSets()
            strData.Append(GetFixedLengthString(setCode, 6, " "c, True))
        Next
        ' Only the first character of the mode is sent. An empty combo yields a single space.
        strData.Append(GetFixedLengthString(Strings.Left(qcboUpMode.Text, 1), 1, " "c, True))
        Return strData.ToString()
    End Function

    Private Function GetSets() As String()
        Return {qtxtSet01.Text, qtxtSet02.Text, qtxtSet03.Text, qtxtSet04.Text, qtxtSet05.Text,
                qtxtSet06.Text, qtxtSet07.Text, qtxtSet08.Text, qtxtSet09.Text, qtxtSet10.Text}
    End Function

    ''' <summary>
    ''' The array needs at least ten entries, or indexing past its end throws.
    ''' </summary>
    Private Sub LoadSelectedSets(ByVal pstrData() As String)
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

    Private Sub qbtnInvSel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles qbtnInvSel.Click
        ' Closing the previous selector keeps one picker open at a time.
        If _InvSetSelForm IsNot Nothing AndAlso Not _InvSetSelForm.IsDisposed Then _InvSetSelForm.Close()
        _InvSetSelForm = New frmInvSetSel
        ' The picker starts from the sets already shown.
        _InvSetSelForm.Data = GetSets()
        AddHandler _InvSetSelForm.DataReturned, AddressOf SetSelFormReturn
        _InvSetSelForm.Show()
    End Sub

    Private Sub SetSelFormReturn()
        ' Detaching here means each selector loads its sets into the boxes only once.
        RemoveHandler _InvSetSelForm.DataReturned, AddressOf SetSelFormReturn
        LoadSelectedSets(_InvSetSelForm.GetReturnArray)
    End Sub

End Class
