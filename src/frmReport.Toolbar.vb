' Wires the report form's toolbar buttons. Clear and Save both branch on _ReportSelection, a code
' string held elsewhere in the form. Clear resets the matching report control, and Save calls the
' matching SaveXxx routine. Each save routine copies the chosen report's on-screen values into a
' string array of 101 slots and passes it to SaveData. The slot index is the only thing that ties
' each value to its field. Print Screen does not depend on the selection.
Imports System.Data.SqlClient
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetDatabases

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' With no Case Else, an unmatched or empty selection makes Clear do nothing and show no
    ''' message.
    ''' </summary>
    Private Sub tlStrpBttnClear_Click(sender As Object, e As EventArgs) Handles tlStrpBttnClear.Click

        ' The control named in the matching Case must already be assigned: if it is Nothing,
        ' ClearField throws.
        Select Case _ReportSelection

            '        FAI Reports
            Case "FAI004"
                FAI004.ClearField()
            Case "FAI091"
                FAI091.ClearField()
            Case "FAI110"
                FAI110.ClearField()
            Case "FAI210"
                FAI210.ClearField()
            Case "FAI310"
                FAI310.ClearField()
            Case "FAI410"
                FAI410.ClearField()
            Case "FAI510"
                FAI510.ClearField()
            Case "FAI610"
                FAI610.ClearField()
            Case "FAI710"
                FAI710.ClearField()
            Case "FAI730"
                FAI730.ClearField()
            Case "FAI750"
                FAI750.ClearField()

                'FAS Reports
            Case "FAS020"
                FAS020.ClearField()
            Case "FAS030"
                FAS030.ClearField()
            Case "FAS040"
                FAS040.ClearField()
            Case "FAS070"
                FAS070.ClearField()
            Case "FAS080"
                FAS080.ClearField()
            Case "FAS090"
                FAS090.ClearField()
            Case "FAS100"
                FAS100.ClearField()
            Case "FAS105"
                FAS105.ClearField()
            Case "FAS108"
                FAS108.ClearField()
            Case "FAS110"
                FAS110.ClearField()
            Case "FAS120"
                FAS120.ClearField()
            Case "FAS125"
                FAS125.ClearField()
            Case "FAS127"
                FAS127.ClearField()
            ' FAS135 and FAS136 have no control of their own here, so choosing either one clears
            ' the FAS130 control.
            Case "FAS130", "FAS135", "FAS136"
                FAS130.ClearField()
            Case "FAS131"
                FAS131.ClearField()
            Case "FAS140"
                FAS140.ClearField()
            Case "FAS150"
                FAS150.ClearField()
            Case "FAS160"
                FAS160.ClearField()
            Case "FAS200"
                FAS200.ClearField()
            Case "FAS260"
                FAS260.ClearField()
            Case "FAS270"
                FAS270.ClearField()
            Case "FAS280"
                FAS280.ClearField()
            Case "FAS290"
                FAS290.ClearField()
            Case "FAS300"
                FAS300.ClearField()
            Case "FAS500"
                FAS500.ClearField()
        End Select

    End Sub

    ''' <summary>
    ''' Prints the form itself, whichever report is selected.
    ''' </summary>
    Private Sub tlStrpBttnPrtScreen_Click(sender As Object, e As EventArgs) Handles tlStrpBttnPrtScreen.Click

        TELTANORFormPrinter.PrintForm(Me, True, True)

    End Sub

    Private Sub tlStrpBttnSave_Click(sender As Object, e As EventArgs) Handles tlStrpBttnSave.Click

        ' This list matches the Clear list code for code, so a report added to one Select Case
        ' needs a Case in the other too. An unmatched code saves nothing.
        Select Case _ReportSelection

            '    FAI Reports
            Case "FAI004"
                SaveFAI004()
            Case "FAI091"
                SaveFAI091()
            Case "FAI110"
                SaveFAI110()
            Case "FAI210"
                SaveFAI210()
            Case "FAI310"
                SaveFAI310()
            Case "FAI410"
                SaveFAI410()
            Case "FAI510"
                SaveFAI510()
            Case "FAI610"
                SaveFAI610()
            Case "FAI710"
                SaveFAI710()
            Case "FAI730"
                SaveFAI730()
            Case "FAI750"
                SaveFAI750()

                'FAS Reports
            Case "FAS020"
                SaveFAS020()
            Case "FAS030"
                SaveFAS030()
            Case "FAS040"
                SaveFAS040()
            Case "FAS070"
                SaveFAS070()
            Case "FAS080"
                SaveFAS080()
            Case "FAS090"
                SaveFAS090()
            Case "FAS100"
                SaveFAS100()
            Case "FAS105"
                SaveFAS105()
            Case "FAS108"
                SaveFAS108()
            Case "FAS110"
                SaveFAS110()
            Case "FAS120"
                SaveFAS120()
            Case "FAS125"
                SaveFAS125()
            Case "FAS127"
                SaveFAS127()
            ' FAS135 and FAS136 are saved by the same routine as FAS130, just as Clear sends them
            ' to the FAS130 control.
            Case "FAS130", "FAS135", "FAS136"
                SaveFAS130()
            Case "FAS131"
                SaveFAS131()
            Case "FAS140"
                SaveFAS140()
            Case "FAS150"
                SaveFAS150()
            Case "FAS160"
                SaveFAS160()
            Case "FAS200"
                SaveFAS200()
            Case "FAS260"
                SaveFAS260()
            Case "FAS270"
                SaveFAS270()
            Case "FAS280"
                SaveFAS280()
            Case "FAS290"
                SaveFAS290()
            Case "FAS300"
                SaveFAS300()
            Case "FAS500"
                SaveFAS500()
        End Select

    End Sub

    Public Sub SaveFAI004()

        ' A bound of 100 gives slots 0 through 100. Only slot 0 is filled below, and the other 100
        ' stay Nothing.
        Dim astrParams(100) As String

        ' The mode combo's text is the only value stored for FAI004.
        astrParams(0) = FAI004.qcboMode.Text

        SaveData(astrParams)

    End Sub

    Public Sub SaveFAI091()
        ' Uses the same 101-slot layout as SaveFAI004, so SaveData always gets an array of the
        ' same length.
        Dim strParam(100) As String

        With FAI091
            ' The slots are positional: 0 holds the report name, slots 1 to 10 hold Set01 to Set10
            ' (for example, qtxtSet05 goes to index 5), and 11 holds the up-mode combo. Reordering
            ' these lines changes which value lands in which slot.
            strParam(0) = .qtxtReportName.Text
            strParam(1) = .qtxtSet01.Text
            strParam(2) = .qtxtSet02.Text
            strParam(3) = .qtxtSet03.Text
            strParam(4) = .qtxtSet04.Text
            strParam(5) = .qtxtSet05.Text
            strParam(6) = .qtxtSet06.Text
            strParam(7) = .qtxtSet07.Text
            strParam(8) = .qtxtSet08.Text
            strParam(9) = .qtxtSet09.Text
            strParam(10) = .qtxtSet10.Text
            strParam(11) = .qcboUpMode.Text
        End With

        ' Slots 12 through 100 are still Nothing when the array is passed on.
        SaveData(strParam)

    End Sub

End Class
