' Clears the FAI110 report form and builds the fixed-layout request message that carries that
' form's data. ClearField blanks the report name, the five category boxes and their ten type boxes
' each, the ten site, building and room boxes, and the remaining filter fields. Send assembles a
' header from the current user's district, site and year plus fixed literals, then appends the
' payload length and the payload. Both routines act on the FAI110 control hosted by the default
' instance of frmReport, not on the instance they are called on.
Partial Public Class ucFAI110
    Inherits System.Windows.Forms.UserControl

    Public Sub ClearField()
        ' Works on the default form instance's control rather than Me, so calling it on another
        ' ucFAI110 still clears the copy shown in frmReport.
        With My.Forms.frmReport.FAI110
            .qtxtReportName.Clear()
            .qcboCat1.Text = ""
            .qtxtType1_01.Text = ""
            .qtxtType1_02.Text = ""
            .qtxtType1_03.Text = ""
            .qtxtType1_04.Text = ""
            .qtxtType1_05.Text = ""
            .qtxtType1_06.Text = ""
            .qtxtType1_07.Text = ""
            .qtxtType1_08.Text = ""
            .qtxtType1_09.Text = ""
            .qtxtType1_10.Text = ""
            .qcboCat2.Text = ""
            .qtxtType2_01.Text = ""
            .qtxtType2_02.Text = ""
            .qtxtType2_03.Text = ""
            .qtxtType2_04.Text = ""
            .qtxtType2_05.Text = ""
            .qtxtType2_06.Text = ""
            .qtxtType2_07.Text = ""
            .qtxtType2_08.Text = ""
            .qtxtType2_09.Text = ""
            .qtxtType2_10.Text = ""
            .qcboCat3.Text = ""
            .qtxtType3_01.Text = ""
            .qtxtType3_02.Text = ""
            .qtxtType3_03.Text = ""
            .qtxtType3_04.Text = ""
            .qtxtType3_05.Text = ""
            .qtxtType3_06.Text = ""
            .qtxtType3_07.Text = ""
            .qtxtType3_08.Text = ""
            .qtxtType3_09.Text = ""
            .qtxtType3_10.Text = ""
            .qcboCat4.Text = ""
            .qtxtType4_01.Text = ""
            .qtxtType4_02.Text = ""
            .qtxtType4_03.Text = ""
            .qtxtType4_04.Text = ""
            .qtxtType4_05.Text = ""
            .qtxtType4_06.Text = ""
            .qtxtType4_07.Text = ""
            .qtxtType4_08.Text = ""
            .qtxtType4_09.Text = ""
            .qtxtType4_10.Text = ""
            .qcboCat5.Text = ""
            .qtxtType5_01.Text = ""
            .qtxtType5_02.Text = ""
            .qtxtType5_03.Text = ""
            .qtxtType5_04.Text = ""
            .qtxtType5_05.Text = ""
            .qtxtType5_06.Text = ""
            .qtxtType5_07.Text = ""
            .qtxtType5_08.Text = ""
            .qtxtType5_09.Text = ""
            .qtxtType5_10.Text = ""
            .qtxtSite01.Text = ""
            .qtxtSite02.Text = ""
            .qtxtSite03.Text = ""
            .qtxtSite04.Text = ""
            .qtxtSite05.Text = ""
            .qtxtSite06.Text = ""
            .qtxtSite07.Text = ""
            .qtxtSite08.Text = ""
            .qtxtSite09.Text = ""
            .qtxtSite10.Text = ""
            .qtxtBldg01.Text = ""
            .qtxtBldg02.Text = ""
            .qtxtBldg03.Text = ""
            .qtxtBldg04.Text = ""
            .qtxtBldg05.Text = ""
            .qtxtBldg06.Text = ""
            .qtxtBldg07.Text = ""
            .qtxtBldg08.Text = ""
            .qtxtBldg09.Text = ""
            .qtxtBldg10.Text = ""
            .qtxtRoom01.Text = ""
            .qtxtRoom02.Text = ""
            .qtxtRoom03.Text = ""
            .qtxtRoom04.Text = ""
            .qtxtRoom05.Text = ""
            .qtxtRoom06.Text = ""
            .qtxtRoom07.Text = ""
            .qtxtRoom08.Text = ""
            .qtxtRoom09.Text = ""
            .qtxtRoom10.Text = ""
            .qtxtLocal.Text = ""
            .qtxtState.Text = ""
            .qtxtFederal.Text = ""
            ' Setting Text to an empty string rather than calling Clear matches how the combo
            ' boxes and the date field are reset.
            .qdatInvDate.Text = ""
            .qtxtCostRangeFrom.Text = ""
            .qtxtCostRangeTo.Text = ""
            .qcboBCStatus.Text = ""
            .qcboUpdMode.Text = ""
            .qcboInvSet.Text = ""
        End With
    End Sub

    ''' <summary>
    ''' The message is returned through the ByRef argument, and any earlier value is replaced.
    ''' Because the method is Shared, it reads the form's default instance.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        ' PadLeft only widens values, so "7" becomes "07", but a value already longer than two
        ' characters passes through unchanged and shifts every later field.
        Dim district As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim sFYear As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim sSiteNo As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)

        ' The trailing spaces hold the program identifier at a fixed width in the header.
        Dim pgmid As String = "FAI110.!PJFAS.!PACT           "
        Dim credentials As String = "USERNAMEPASSWORDACCOUNT1PP"
        Dim sMsg As String = My.Forms.frmReport.FAI110.GetData()

        ' The payload length is formatted to a width of four with a '0' fill before it is placed
        ' ahead of the payload. A 57-character payload would give "0057".
        Dim sLen As String = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(sMsg.Length, 4, "0"c, False)

        ' The header order is district, then site, then year, which differs from the order in
        ' which the values are read above.
        msgSend = pgmid & Space(8) & district & sSiteNo & sFYear & credentials & sLen & sMsg
    End Sub
End Class
