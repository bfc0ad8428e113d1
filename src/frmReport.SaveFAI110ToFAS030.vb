' Saves the criteria entered on each report panel of the report form by reading the panel's
' control text into storage. The FAI methods copy each panel's values into a 101-slot string array
' at fixed positions and hand it to SaveData, so each index means a particular field of that one
' panel. Slot 0 is the report name in every one of these arrays; the later layouts differ from
' panel to panel. Unfilled slots stay Nothing. The FAS020 and FAS030 methods skip the array: they
' validate the form's controls, then store only the report name as a "Title" tag through the
' Preset object's bulk-tag calls.
Imports System.Drawing.Drawing2D
Imports QSSNETShared.JB_Enum
Imports QSSNETBase.Global_Common

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form
#Region "Save Report"
    ''' <summary>
    ''' Builds the FAI110 layout: report name, five category combos, a 5×10 grid of type boxes, then
    ''' ten boxes each for site, building and room, followed by nine single fields.
    ''' </summary>
    Public Sub SaveFAI110()
        Dim pForm As ucFAI110 = Me.FAI110
        With pForm
            ' In VB the bound is the upper index, so this gives 101 slots (0 to 100); slots not
            ' assigned below stay Nothing.
            Dim pData(100) As String
            ' The report name goes to slot 0 in every FAI layout in this class.
            pData(0) = .qtxtReportName.Text
            ' Category combos 1 to 5 fill slots 1 to 5.
            pData(1) = .qcboCat1.Text
            pData(2) = .qcboCat2.Text
            pData(3) = .qcboCat3.Text
            pData(4) = .qcboCat4.Text
            pData(5) = .qcboCat5.Text
            ' The type grid starts at slot 6 and runs row by row: group n, box k lands at 6 +
            ' (n-1)*10 + (k-1). For example, Type3_04 goes to 6 + 20 + 3 = 29, and Type5_10 ends
            ' the grid at 55.
            pData(6) = .qtxtType1_01.Text
            pData(7) = .qtxtType1_02.Text
            pData(8) = .qtxtType1_03.Text
            pData(9) = .qtxtType1_04.Text
            pData(10) = .qtxtType1_05.Text
            pData(11) = .qtxtType1_06.Text
            pData(12) = .qtxtType1_07.Text
            pData(13) = .qtxtType1_08.Text
            pData(14) = .qtxtType1_09.Text
            pData(15) = .qtxtType1_10.Text
            pData(16) = .qtxtType2_01.Text
            pData(17) = .qtxtType2_02.Text
            pData(18) = .qtxtType2_03.Text
            pData(19) = .qtxtType2_04.Text
            pData(20) = .qtxtType2_05.Text
            pData(21) = .qtxtType2_06.Text
            pData(22) = .qtxtType2_07.Text
            pData(23) = .qtxtType2_08.Text
            pData(24) = .qtxtType2_09.Text
            pData(25) = .qtxtType2_10.Text
            pData(26) = .qtxtType3_01.Text
            pData(27) = .qtxtType3_02.Text
            pData(28) = .qtxtType3_03.Text
            pData(29) = .qtxtType3_04.Text
            pData(30) = .qtxtType3_05.Text
            pData(31) = .qtxtType3_06.Text
            pData(32) = .qtxtType3_07.Text
            pData(33) = .qtxtType3_08.Text
            pData(34) = .qtxtType3_09.Text
            pData(35) = .qtxtType3_10.Text
            pData(36) = .qtxtType4_01.Text
            pData(37) = .qtxtType4_02.Text
            pData(38) = .qtxtType4_03.Text
            pData(39) = .qtxtType4_04.Text
            pData(40) = .qtxtType4_05.Text
            pData(41) = .qtxtType4_06.Text
            pData(42) = .qtxtType4_07.Text
            pData(43) = .qtxtType4_08.Text
            pData(44) = .qtxtType4_09.Text
            pData(45) = .qtxtType4_10.Text
            pData(46) = .qtxtType5_01.Text
            pData(47) = .qtxtType5_02.Text
            pData(48) = .qtxtType5_03.Text
            pData(49) = .qtxtType5_04.Text
            pData(50) = .qtxtType5_05.Text
            pData(51) = .qtxtType5_06.Text
            pData(52) = .qtxtType5_07.Text
            pData(53) = .qtxtType5_08.Text
            pData(54) = .qtxtType5_09.Text
            pData(55) = .qtxtType5_10.Text
            ' Site boxes take slots 56 to 65; FAI730 and FAI750 use the same positions up to this
            ' point.
            pData(56) = .qtxtSite01.Text
            pData(57) = .qtxtSite02.Text
            pData(58) = .qtxtSite03.Text
            pData(59) = .qtxtSite04.Text
            pData(60) = .qtxtSite05.Text
            pData(61) = .qtxtSite06.Text
            pData(62) = .qtxtSite07.Text
            pData(63) = .qtxtSite08.Text
            pData(64) = .qtxtSite09.Text
            pData(65) = .qtxtSite10.Text
            ' Building boxes take 66 to 75, the slots that FAI730 and FAI750 fill with their Disp
            ' boxes instead.
            pData(66) = .qtxtBldg01.Text
            pData(67) = .qtxtBldg02.Text
            pData(68) = .qtxtBldg03.Text
            pData(69) = .qtxtBldg04.Text
            pData(70) = .qtxtBldg05.Text
            pData(71) = .qtxtBldg06.Text
            pData(72) = .qtxtBldg07.Text
            pData(73) = .qtxtBldg08.Text
            pData(74) = .qtxtBldg09.Text
            pData(75) = .qtxtBldg10.Text
            ' Room boxes take 76 to 85; FAI730 and FAI750 put their Set boxes here.
            pData(76) = .qtxtRoom01.Text
            pData(77) = .qtxtRoom02.Text
            pData(78) = .qtxtRoom03.Text
            pData(79) = .qtxtRoom04.Text
            pData(80) = .qtxtRoom05.Text
            pData(81) = .qtxtRoom06.Text
            pData(82) = .qtxtRoom07.Text
            pData(83) = .qtxtRoom08.Text
            pData(84) = .qtxtRoom09.Text
            pData(85) = .qtxtRoom10.Text
            ' The last nine fields fill slots 86 to 94, and the date control is stored by its
            ' Text, not as a Date value.
            pData(86) = .qtxtLocal.Text
            pData(87) = .qtxtState.Text
            pData(88) = .qtxtFederal.Text
            pData(89) = .qdatInvDate.Text
            pData(90) = .qtxtCostRangeFrom.Text
            pData(91) = .qtxtCostRangeTo.Text
            pData(92) = .qcboBCStatus.Text
            pData(93) = .qcboUpdMode.Text
            pData(94) = .qcboInvSet.Text
            ' Slots 0 to 94 are filled, so 95 to 100 reach SaveData as Nothing.
            SaveData(pData)
        End With
    End Sub
    ''' <summary>
    ''' FAI210 layout: report name, ten file boxes in slots 1 to 10, then group, inventory-set combo
    ''' and qcboUpMode in 11 to 13.
    ''' </summary>
    Public Sub SaveFAI210()
        Dim pForm As ucFAI210 = Me.FAI210
        With pForm
            Dim pData(100) As String
            pData(0) = .qtxtReportName.Text
            pData(1) = .qtxtFile1.Text
            pData(2) = .qtxtFile2.Text
            pData(3) = .qtxtFile3.Text
            pData(4) = .qtxtFile4.Text
            pData(5) = .qtxtFile5.Text
            pData(6) = .qtxtFile6.Text
            pData(7) = .qtxtFile7.Text
            pData(8) = .qtxtFile8.Text
            pData(9) = .qtxtFile9.Text
            pData(10) = .qtxtFile10.Text
            pData(11) = .qtxtGroup.Text
            pData(12) = .qcboInvSet.Text
            pData(13) = .qcboUpMode.Text
            ' Only 14 of the 101 slots are filled; 14 to 100 are Nothing.
            SaveData(pData)
        End With
    End Sub
    ''' <summary>
    ''' FAI310 stores three slots: name, qcboInvSet, qcboUpMode. SaveFAI510 uses the same three
    ''' positions.
    ''' </summary>
    Public Sub SaveFAI310()
        Dim pForm As ucFAI310 = Me.FAI310
        With pForm
            Dim pData(100) As String
            pData(0) = .qtxtReportName.Text
            pData(1) = .qcboInvSet.Text
            pData(2) = .qcboUpMode.Text
            SaveData(pData)
        End With
    End Sub
    ''' <summary>
    ''' Same as FAI310 except that qcboDispCode takes slot 2 and qcboUpMode moves to slot 3.
    ''' </summary>
    Public Sub SaveFAI410()
        Dim pForm As ucFAI410 = Me.FAI410
        With pForm
            Dim pData(100) As String
            pData(0) = .qtxtReportName.Text
            pData(1) = .qcboInvSet.Text
            pData(2) = .qcboDispCode.Text
            pData(3) = .qcboUpMode.Text
            SaveData(pData)
        End With
    End Sub
    Public Sub SaveFAI510()
        Dim pForm As ucFAI510 = Me.FAI510
        With pForm
            Dim pData(100) As String
            pData(0) = .qtxtReportName.Text
            pData(1) = .qcboInvSet.Text
            pData(2) = .qcboUpMode.Text
            SaveData(pData)
        End With
    End Sub
    ''' <summary>
    ''' FAI610 stores the two date controls as their display text in slots 1 and 2, with qcboUpMode
    ''' in slot 3.
    ''' </summary>
    Public Sub SaveFAI610()
        Dim pForm As ucFAI610 = Me.FAI610
        With pForm
            Dim pData(100) As String
            pData(0) = .qtxtReportName.Text
            pData(1) = .qdatFromDate.Text
            pData(2) = .qdatToDate.Text
            pData(3) = .qcboUpMode.Text
            SaveData(pData)
        End With
    End Sub
    ''' <summary>
    ''' FAI710 layout: name, sort sequence at 1, ten Set boxes at 2 to 11, and four combos at 12 to
    ''' 15.
    ''' </summary>
    Public Sub SaveFAI710()
        Dim pForm As ucFAI710 = Me.FAI710
        With pForm
            Dim pData(100) As String
            pData(0) = .qtxtReportName.Text
            pData(1) = .qcboSortSeq.Text
            ' Here the Set boxes start at slot 2, while FAI730 and FAI750 put controls of the same
            ' names at 76 to 85, so a slot's meaning depends on which panel saved it.
            pData(2) = .qtxtSet01.Text
            pData(3) = .qtxtSet02.Text
            pData(4) = .qtxtSet03.Text
            pData(5) = .qtxtSet04.Text
            pData(6) = .qtxtSet05.Text
            pData(7) = .qtxtSet06.Text
            pData(8) = .qtxtSet07.Text
            pData(9) = .qtxtSet08.Text
            pData(10) = .qtxtSet09.Text
            pData(11) = .qtxtSet10.Text
            pData(12) = .qcboAdded.Text
            pData(13) = .qcboResolved.Text
            pData(14) = .qcboTransferred.Text
            pData(15) = .qcboLost.Text
            SaveData(pData)
        End With
    End Sub
    ''' <summary>
    ''' FAI730 matches FAI110 for slots 0 to 65, then stores Disp, Set and three dates instead of
    ''' building, room and the trailing fields.
    ''' </summary>
    Public Sub SaveFAI730()
        Dim pForm As ucFAI730 = Me.FAI730
        With pForm
            Dim pData(100) As String
            pData(0) = .qtxtReportName.Text
            pData(1) = .qcboCat1.Text
            pData(2) = .qcboCat2.Text
            pData(3) = .qcboCat3.Text
            pData(4) = .qcboCat4.Text
            pData(5) = .qcboCat5.Text
            pData(6) = .qtxtType1_01.Text
            pData(7) = .qtxtType1_02.Text
            pData(8) = .qtxtType1_03.Text
            pData(9) = .qtxtType1_04.Text
            pData(10) = .qtxtType1_05.Text
            pData(11) = .qtxtType1_06.Text
            pData(12) = .qtxtType1_07.Text
            pData(13) = .qtxtType1_08.Text
            pData(14) = .qtxtType1_09.Text
            pData(15) = .qtxtType1_10.Text
            pData(16) = .qtxtType2_01.Text
            pData(17) = .qtxtType2_02.Text
            pData(18) = .qtxtType2_03.Text
            pData(19) = .qtxtType2_04.Text
            pData(20) = .qtxtType2_05.Text
            pData(21) = .qtxtType2_06.Text
            pData(22) = .qtxtType2_07.Text
            pData(23) = .qtxtType2_08.Text
            pData(24) = .qtxtType2_09.Text
            pData(25) = .qtxtType2_10.Text
            pData(26) = .qtxtType3_01.Text
            pData(27) = .qtxtType3_02.Text
            pData(28) = .qtxtType3_03.Text
            pData(29) = .qtxtType3_04.Text
            pData(30) = .qtxtType3_05.Text
            pData(31) = .qtxtType3_06.Text
            pData(32) = .qtxtType3_07.Text
            pData(33) = .qtxtType3_08.Text
            pData(34) = .qtxtType3_09.Text
            pData(35) = .qtxtType3_10.Text
            pData(36) = .qtxtType4_01.Text
            pData(37) = .qtxtType4_02.Text
            pData(38) = .qtxtType4_03.Text
            pData(39) = .qtxtType4_04.Text
            pData(40) = .qtxtType4_05.Text
            pData(41) = .qtxtType4_06.Text
            pData(42) = .qtxtType4_07.Text
            pData(43) = .qtxtType4_08.Text
            pData(44) = .qtxtType4_09.Text
            pData(45) = .qtxtType4_10.Text
            pData(46) = .qtxtType5_01.Text
            pData(47) = .qtxtType5_02.Text
            pData(48) = .qtxtType5_03.Text
            pData(49) = .qtxtType5_04.Text
            pData(50) = .qtxtType5_05.Text
            pData(51) = .qtxtType5_06.Text
            pData(52) = .qtxtType5_07.Text
            pData(53) = .qtxtType5_08.Text
            pData(54) = .qtxtType5_09.Text
            pData(55) = .qtxtType5_10.Text
            pData(56) = .qtxtSite01.Text
            pData(57) = .qtxtSite02.Text
            pData(58) = .qtxtSite03.Text
            pData(59) = .qtxtSite04.Text
            pData(60) = .qtxtSite05.Text
            pData(61) = .qtxtSite06.Text
            pData(62) = .qtxtSite07.Text
            pData(63) = .qtxtSite08.Text
            pData(64) = .qtxtSite09.Text
            pData(65) = .qtxtSite10.Text
            ' Disp boxes take slots 66 to 75.
            pData(66) = .qtxtDisp01.Text
            pData(67) = .qtxtDisp02.Text
            pData(68) = .qtxtDisp03.Text
            pData(69) = .qtxtDisp04.Text
            pData(70) = .qtxtDisp05.Text
            pData(71) = .qtxtDisp06.Text
            pData(72) = .qtxtDisp07.Text
            pData(73) = .qtxtDisp08.Text
            pData(74) = .qtxtDisp09.Text
            pData(75) = .qtxtDisp10.Text
            ' Set boxes take slots 76 to 85.
            pData(76) = .qtxtSet01.Text
            pData(77) = .qtxtSet02.Text
            pData(78) = .qtxtSet03.Text
            pData(79) = .qtxtSet04.Text
            pData(80) = .qtxtSet05.Text
            pData(81) = .qtxtSet06.Text
            pData(82) = .qtxtSet07.Text
            pData(83) = .qtxtSet08.Text
            pData(84) = .qtxtSet09.Text
            pData(85) = .qtxtSet10.Text
            ' Three dates, stored as text, fill slots 86 to 88, leaving 89 to 100 as Nothing.
            pData(86) = .qdatInvDate.Text
            pData(87) = .qdatChangeDate.Text
            pData(88) = .qdatDispDate.Text
            SaveData(pData)
        End With
    End Sub
    ''' <summary>
    ''' Fills the same slots from the same-named controls as SaveFAI730, index for index, but reads
    ''' them from the FAI750 panel.
    ''' </summary>
    Public Sub SaveFAI750()
        Dim pForm As ucFAI750 = Me.FAI750
        With pForm
            Dim pData(100) As String
            pData(0) = .qtxtReportName.Text
            pData(1) = .qcboCat1.Text
            pData(2) = .qcboCat2.Text
            pData(3) = .qcboCat3.Text
            pData(4) = .qcboCat4.Text
            pData(5) = .qcboCat5.Text
            pData(6) = .qtxtType1_01.Text
            pData(7) = .qtxtType1_02.Text
            pData(8) = .qtxtType1_03.Text
            pData(9) = .qtxtType1_04.Text
            pData(10) = .qtxtType1_05.Text
            pData(11) = .qtxtType1_06.Text
            pData(12) = .qtxtType1_07.Text
            pData(13) = .qtxtType1_08.Text
            pData(14) = .qtxtType1_09.Text
            pData(15) = .qtxtType1_10.Text
            pData(16) = .qtxtType2_01.Text
            pData(17) = .qtxtType2_02.Text
            pData(18) = .qtxtType2_03.Text
            pData(19) = .qtxtType2_04.Text
            pData(20) = .qtxtType2_05.Text
            pData(21) = .qtxtType2_06.Text
            pData(22) = .qtxtType2_07.Text
            pData(23) = .qtxtType2_08.Text
            pData(24) = .qtxtType2_09.Text
            pData(25) = .qtxtType2_10.Text
            pData(26) = .qtxtType3_01.Text
            pData(27) = .qtxtType3_02.Text
            pData(28) = .qtxtType3_03.Text
            pData(29) = .qtxtType3_04.Text
            pData(30) = .qtxtType3_05.Text
            pData(31) = .qtxtType3_06.Text
            pData(32) = .qtxtType3_07.Text
            pData(33) = .qtxtType3_08.Text
            pData(34) = .qtxtType3_09.Text
            pData(35) = .qtxtType3_10.Text
            pData(36) = .qtxtType4_01.Text
            pData(37) = .qtxtType4_02.Text
            pData(38) = .qtxtType4_03.Text
            pData(39) = .qtxtType4_04.Text
            pData(40) = .qtxtType4_05.Text
            pData(41) = .qtxtType4_06.Text
            pData(42) = .qtxtType4_07.Text
            pData(43) = .qtxtType4_08.Text
            pData(44) = .qtxtType4_09.Text
            pData(45) = .qtxtType4_10.Text
            pData(46) = .qtxtType5_01.Text
            pData(47) = .qtxtType5_02.Text
            pData(48) = .qtxtType5_03.Text
            pData(49) = .qtxtType5_04.Text
            pData(50) = .qtxtType5_05.Text
            pData(51) = .qtxtType5_06.Text
            pData(52) = .qtxtType5_07.Text
            pData(53) = .qtxtType5_08.Text
            pData(54) = .qtxtType5_09.Text
            pData(55) = .qtxtType5_10.Text
            pData(56) = .qtxtSite01.Text
            pData(57) = .qtxtSite02.Text
            pData(58) = .qtxtSite03.Text
            pData(59) = .qtxtSite04.Text
            pData(60) = .qtxtSite05.Text
            pData(61) = .qtxtSite06.Text
            pData(62) = .qtxtSite07.Text
            pData(63) = .qtxtSite08.Text
            pData(64) = .qtxtSite09.Text
            pData(65) = .qtxtSite10.Text
            pData(66) = .qtxtDisp01.Text
            pData(67) = .qtxtDisp02.Text
            pData(68) = .qtxtDisp03.Text
            pData(69) = .qtxtDisp04.Text
            pData(70) = .qtxtDisp05.Text
            pData(71) = .qtxtDisp06.Text
            pData(72) = .qtxtDisp07.Text
            pData(73) = .qtxtDisp08.Text
            pData(74) = .qtxtDisp09.Text
            pData(75) = .qtxtDisp10.Text
            pData(76) = .qtxtSet01.Text
            pData(77) = .qtxtSet02.Text
            pData(78) = .qtxtSet03.Text
            pData(79) = .qtxtSet04.Text
            pData(80) = .qtxtSet05.Text
            pData(81) = .qtxtSet06.Text
            pData(82) = .qtxtSet07.Text
            pData(83) = .qtxtSet08.Text
            pData(84) = .qtxtSet09.Text
            pData(85) = .qtxtSet10.Text
            pData(86) = .qdatInvDate.Text
            pData(87) = .qdatChangeDate.Text
            pData(88) = .qdatDispDate.Text
            SaveData(pData)
        End With
    End Sub
    ''' <summary>
    ''' FAS020 does not use the slot array or SaveData; it stores the report name as a single
    ''' "Title" tag through the Preset object.
    ''' </summary>
    Public Sub SaveFAS020()

        Dim pForm As ucFAS020 = Me.FAS020
        With pForm
            Try
                ' ValidateChildren runs the Validating and Validated handlers of the form's child
                ' controls before the title is read, so any text those handlers change is what
                ' gets stored. Its Boolean result is not checked and any exception is caught and
                ' dropped, so the save continues either way.
                Me.ValidateChildren()
            Catch ex As Exception

            End Try

            ' The report name is registered under the tag name "Title" with a third argument of
            ' False, before the bulk save below.
            Preset.AddBulkTagValue("Title", .qtxtReportName.Text, False)
            ' The key for the save is PresetSystem, the current report selection in upper case and
            ' the fixed codes "00" and "0001". Upper-casing makes "fas020" and "FAS020" give the
            ' same key. If _ReportSelection is Nothing, the ToUpper call throws, and nothing
            ' catches it here.
            Preset.SaveBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001")
        End With
    End Sub
    ''' <summary>
    ''' Takes the same steps as SaveFAS020 but reads the report name from the FAS030 panel; the key
    ''' is again built from the current _ReportSelection.
    ''' </summary>
    Public Sub SaveFAS030()
        Dim pForm As ucFAS030 = Me.FAS030
        With pForm
            Try
                ' The validation result is ignored and exceptions are dropped, as in SaveFAS020.
                Me.ValidateChildren()
            Catch ex As Exception

            End Try
            ' Only the title is stored for this panel; no other control values are saved by this
            ' method.
            Preset.AddBulkTagValue("Title", .qtxtReportName.Text, False)
            Preset.SaveBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001")
        End With
    End Sub
#End Region
End Class
