' Collects the parameters for report FAI610 and turns them into a fixed-width request string. Send
' adds a header to the payload that GetData builds. GetData reads its fields from the control held
' at frmReport.FAI610, not from Me, so that instance must be loaded and filled first. On load,
' both date pickers are set to the current fiscal year and limited to it.
Imports QSSSystem
Imports System.Windows.Forms
Imports System.Text
Public Class ucFAI610

    Public Shared ReadOnly Property MySize() As System.Drawing.Size
        Get
            Return New System.Drawing.Size(545, 170)
        End Get
    End Property

    ''' <summary>
    ''' After this, GetData sends a blank title, a blank mode character, and six blanks for any date
    ''' that isZeroDate then reports as zero.
    ''' </summary>
    Public Sub ClearField()
        'Clear textbox,combo,datepicker
        qtxtReportName.Clear()
        qcboUpMode.Text = ""
        qdatFromDate.ClearDate()
        qdatToDate.ClearDate()
    End Sub
    Public Shared Sub Send(ByRef msgSend As String)
        'REPORT : FAI610
        Dim dino As String = QSSNetBase.QSSClass.UserDiNo.PadLeft(2, "0"c)
        Dim year_no As String = QSSNetBase.QSSClass.UserYear.PadLeft(2, "0"c)
        Dim sitecd As String = QSSNetBase.QSSClass.UserSite.PadLeft(4, "0"c)
        Dim prog_name As String = "FAI610.!PJFAS.!PACT           "
        Dim credentials As String = ("USERNAME" & "PASSWORD" & "ACCOUNT1" & "PP")
        Dim data As String
        data = frmReport.FAI610.GetData
        ' The length counts only the payload. So a 43-character payload from GetData becomes a
        ' four-character field, padded with '0'.
        Dim dataLength As String = QSSNetBase.CoreRoutines.GetFixedLengthString _
                                (data.Length, 4, "0"c, False)
        ' Field order and widths are fixed: a 30-character program name, 8 blanks, 2-digit dino,
        ' 4-digit site, 2-digit year, 26-character credentials, a 4-character length, then the
        ' payload. PadLeft only widens, so a longer value shifts every later field.
        msgSend = (prog_name & Space(8) & dino & sitecd & year_no & credentials & dataLength & data)
    End Sub
    Private Function GetData() As String
        ' The payload is the title (30), from date (6), to date (6) and mode (1), requested at 43
        ' characters in total.
        Dim retrieveStr As New StringBuilder(2000)
        Dim formattedDate As String
        With retrieveStr
            'Report title
            .Append(QSSNetBase.CoreRoutines.GetFixedLengthString _
                    (frmReport.FAI610.qtxtReportName.Text, 30, " "c, True))
            'Date range
            formattedDate = Trim(QSSNetBase.CoreRoutines.GetFixedLengthString _
                    (Format(frmReport.FAI610.qdatFromDate.DateOnScreen.Date, "MMddyy"), 6, " "c, True))
            ' formattedDate is always computed, but a zero date replaces it with six blanks, so
            ' the field keeps its width.
            If modGlobal.isZeroDate(frmReport.FAI610.qdatFromDate.DateOnScreen) Then
                .Append(Space(6))
            Else
                .Append(QSSNetBase.CoreRoutines.GetFixedLengthString _
                        (formattedDate, 6, " "c, True))
            End If
            formattedDate = Trim(QSSNetBase.CoreRoutines.GetFixedLengthString _
                    (Format(frmReport.FAI610.qdatToDate.DateOnScreen.Date, "MMddyy"), 6, " "c, True))
            If modGlobal.isZeroDate(frmReport.FAI610.qdatToDate.DateOnScreen) Then
                .Append(Space(6))
            Else
                .Append(QSSNetBase.CoreRoutines.GetFixedLengthString _
                        (formattedDate, 6, " "c, True))
            End If
            'Update mode
            If frmReport.FAI610.qcboUpMode.Text <> "" Then
                ' Only the first character of the mode text is sent, so values must differ in
                ' their first letter.
                .Append(Microsoft.VisualBasic.Left(frmReport.FAI610.qcboUpMode.Text, 1))
            Else
                .Append(Space(1))
            End If
        End With
        Return retrieveStr.ToString
    End Function
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Codes 48–57 are the digits '0' to '9'. Every other key is dropped, and then backspace
        ' (8) is allowed again.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        If Asc(e.KeyChar) = 8 Then e.Handled = False
    End Sub
    Private Sub ucFAI610_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Any failure reading the fiscal-year dates is swallowed, so the pickers keep whatever
            ' value and limits they had.
            qdatFromDate.Value = AppDate.APPDateCurFY.fy_date_beg
            qdatToDate.Value = AppDate.APPDateCurFY.fy_date_end
            qdatFromDate.MinDate = AppDate.APPDateCurFY.fy_date_beg
            qdatFromDate.MaxDate = AppDate.APPDateCurFY.fy_date_end
            qdatToDate.MinDate = AppDate.APPDateCurFY.fy_date_beg
            qdatToDate.MaxDate = AppDate.APPDateCurFY.fy_date_end
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Senders that are not a QSSTextBox are ignored.
        Dim objectTextBox As QSSSystem.GUI.Controls.QSSTextBox = TryCast(sender, QSSSystem.GUI.Controls.QSSTextBox)
        If objectTextBox IsNot Nothing Then
            objectTextBox.SelectAll()
        End If
    End Sub
End Class
