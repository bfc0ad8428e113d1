' Fills the controls of the report objects FAI110 through FAI730 from one positional sequence
' returned by RetrieveData(), with one Retrieve routine per report. Each routine maps fixed
' indices to named controls, so values must have been stored in the same order as they are read
' here, index for index. Every assignment evaluates RetrieveData() again and takes one element, so
' all of those calls must yield the same sequence while a routine runs. No routine checks the
' length first, so the sequence must reach the highest index that routine reads.
Imports QSSNETBase.APIs
Imports QSSNETBase.DBU
Imports QSSNETBase.Msg
Imports QSSNETBase.Procs
Imports QSSNETBase.STR
Imports QSSNETBase.SYS
Imports QSSNETControls.qControls
Imports TELTANORNetDatabases.DBAccess

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads indices 0 through 94, so the sequence needs at least 95 entries. The layout is the
    ''' report name, five categories, five type groups of ten, then ten sites, ten buildings and ten
    ''' rooms, three jurisdiction fields, a date, a cost range and three combo selections.
    ''' </summary>
    Private Sub RetrieveFAI110()
        With FAI110
            ' Index 0 holds the report name in every routine of this class.
            .qtxtReportName.Text = RetrieveData()(0)
            ' Categories 1 to 5 read indices 1 to 5 directly, so the type blocks start at 6.
            .qcboCat1.Text = RetrieveData()(1)
            .qcboCat2.Text = RetrieveData()(2)
            .qcboCat3.Text = RetrieveData()(3)
            .qcboCat4.Text = RetrieveData()(4)
            .qcboCat5.Text = RetrieveData()(5)
            ' Slot k of type group g sits at index 6 + (g - 1) * 10 + (k - 1). For qtxtType3_04
            ' that is 6 + 20 + 3 = 29. Changing the number of slots per group would shift every
            ' later index, up to 94.
            .qtxtType1_01.Text = RetrieveData()(6)
            .qtxtType1_02.Text = RetrieveData()(7)
            .qtxtType1_03.Text = RetrieveData()(8)
            .qtxtType1_04.Text = RetrieveData()(9)
            .qtxtType1_05.Text = RetrieveData()(10)
            .qtxtType1_06.Text = RetrieveData()(11)
            .qtxtType1_07.Text = RetrieveData()(12)
            .qtxtType1_08.Text = RetrieveData()(13)
            .qtxtType1_09.Text = RetrieveData()(14)
            .qtxtType1_10.Text = RetrieveData()(15)

            .qtxtType2_01.Text = RetrieveData()(16)
            .qtxtType2_02.Text = RetrieveData()(17)
            .qtxtType2_03.Text = RetrieveData()(18)
            .qtxtType2_04.Text = RetrieveData()(19)
            .qtxtType2_05.Text = RetrieveData()(20)
            .qtxtType2_06.Text = RetrieveData()(21)
            .qtxtType2_07.Text = RetrieveData()(22)
            .qtxtType2_08.Text = RetrieveData()(23)
            .qtxtType2_09.Text = RetrieveData()(24)
            .qtxtType2_10.Text = RetrieveData()(25)

            .qtxtType3_01.Text = RetrieveData()(26)
            .qtxtType3_02.Text = RetrieveData()(27)
            .qtxtType3_03.Text = RetrieveData()(28)
            .qtxtType3_04.Text = RetrieveData()(29)
            .qtxtType3_05.Text = RetrieveData()(30)
            .qtxtType3_06.Text = RetrieveData()(31)
            .qtxtType3_07.Text = RetrieveData()(32)
            .qtxtType3_08.Text = RetrieveData()(33)
            .qtxtType3_09.Text = RetrieveData()(34)
            .qtxtType3_10.Text = RetrieveData()(35)

            .qtxtType4_01.Text = RetrieveData()(36)
            .qtxtType4_02.Text = RetrieveData()(37)
            .qtxtType4_03.Text = RetrieveData()(38)
            .qtxtType4_04.Text = RetrieveData()(39)
            .qtxtType4_05.Text = RetrieveData()(40)
            .qtxtType4_06.Text = RetrieveData()(41)
            .qtxtType4_07.Text = RetrieveData()(42)
            .qtxtType4_08.Text = RetrieveData()(43)
            .qtxtType4_09.Text = RetrieveData()(44)
            .qtxtType4_10.Text = RetrieveData()(45)

            .qtxtType5_01.Text = RetrieveData()(46)
            .qtxtType5_02.Text = RetrieveData()(47)
            .qtxtType5_03.Text = RetrieveData()(48)
            .qtxtType5_04.Text = RetrieveData()(49)
            .qtxtType5_05.Text = RetrieveData()(50)
            .qtxtType5_06.Text = RetrieveData()(51)
            .qtxtType5_07.Text = RetrieveData()(52)
            .qtxtType5_08.Text = RetrieveData()(53)
            .qtxtType5_09.Text = RetrieveData()(54)
            .qtxtType5_10.Text = RetrieveData()(55)

            ' Sites take 56 to 65, right after the last type slot at 55. Slot n is at 55 + n, so
            ' qtxtSite10 reads 65.
            .qtxtSite01.Text = RetrieveData()(56)
            .qtxtSite02.Text = RetrieveData()(57)
            .qtxtSite03.Text = RetrieveData()(58)
            .qtxtSite04.Text = RetrieveData()(59)
            .qtxtSite05.Text = RetrieveData()(60)
            .qtxtSite06.Text = RetrieveData()(61)
            .qtxtSite07.Text = RetrieveData()(62)
            .qtxtSite08.Text = RetrieveData()(63)
            .qtxtSite09.Text = RetrieveData()(64)
            .qtxtSite10.Text = RetrieveData()(65)

            ' Buildings follow at 66 to 75 and rooms at 76 to 85, each block ten wide. FAI730 puts
            ' different controls at these same indices.
            .qtxtBldg01.Text = RetrieveData()(66)
            .qtxtBldg02.Text = RetrieveData()(67)
            .qtxtBldg03.Text = RetrieveData()(68)
            .qtxtBldg04.Text = RetrieveData()(69)
            .qtxtBldg05.Text = RetrieveData()(70)
            .qtxtBldg06.Text = RetrieveData()(71)
            .qtxtBldg07.Text = RetrieveData()(72)
            .qtxtBldg08.Text = RetrieveData()(73)
            .qtxtBldg09.Text = RetrieveData()(74)
            .qtxtBldg10.Text = RetrieveData()(75)

            .qtxtRoom01.Text = RetrieveData()(76)
            .qtxtRoom02.Text = RetrieveData()(77)
            .qtxtRoom03.Text = RetrieveData()(78)
            .qtxtRoom04.Text = RetrieveData()(79)
            .qtxtRoom05.Text = RetrieveData()(80)
            .qtxtRoom06.Text = RetrieveData()(81)
            .qtxtRoom07.Text = RetrieveData()(82)
            .qtxtRoom08.Text = RetrieveData()(83)
            .qtxtRoom09.Text = RetrieveData()(84)
            .qtxtRoom10.Text = RetrieveData()(85)

            ' Three single fields at 86, 87 and 88 close the repeated blocks.
            .qtxtLocal.Text = RetrieveData()(86)
            .qtxtState.Text = RetrieveData()(87)
            .qtxtFederal.Text = RetrieveData()(88)

            ' The date and the two cost range bounds at 90 and 91 are copied as text, with no
            ' parsing and no check that From is below To.
            .qdatInvDate.Text = RetrieveData()(89)
            .qtxtCostRangeFrom.Text = RetrieveData()(90)
            .qtxtCostRangeTo.Text = RetrieveData()(91)

            ' The last three entries, 92 to 94, set combo text. qcboInvSet is read at 94 here, at
            ' 12 in FAI210, and at 1 in FAI310, FAI410 and FAI510.
            .qcboBCStatus.Text = RetrieveData()(92)
            .qcboUpdMode.Text = RetrieveData()(93)
            .qcboInvSet.Text = RetrieveData()(94)
        End With

    End Sub

    ''' <summary>
    ''' Reads 0 through 13: the report name, ten file fields, a group, then two combos.
    ''' </summary>
    Private Sub RetrieveFAI210()
        With FAI210
            .qtxtReportName.Text = RetrieveData()(0)
            ' qtxtFileN reads index N because the name takes 0. For example, qtxtFile7 comes from
            ' 7.
            .qtxtFile1.Text = RetrieveData()(1)
            .qtxtFile2.Text = RetrieveData()(2)
            .qtxtFile3.Text = RetrieveData()(3)
            .qtxtFile4.Text = RetrieveData()(4)
            .qtxtFile5.Text = RetrieveData()(5)
            .qtxtFile6.Text = RetrieveData()(6)
            .qtxtFile7.Text = RetrieveData()(7)
            .qtxtFile8.Text = RetrieveData()(8)
            .qtxtFile9.Text = RetrieveData()(9)
            .qtxtFile10.Text = RetrieveData()(10)
            ' The group is at 11, followed by qcboInvSet and qcboUpMode at 12 and 13, the final
            ' entries.
            .qtxtGroup.Text = RetrieveData()(11)
            .qcboInvSet.Text = RetrieveData()(12)
            .qcboUpMode.Text = RetrieveData()(13)
        End With

    End Sub


    ''' <summary>
    ''' Needs only three entries, 0 to 2. FAI510 reads the same three controls from the same
    ''' indices.
    ''' </summary>
    Private Sub RetrieveFAI310()
        With FAI310
            .qtxtReportName.Text = RetrieveData()(0)
            .qcboInvSet.Text = RetrieveData()(1)
            .qcboUpMode.Text = RetrieveData()(2)
        End With

    End Sub

    ''' <summary>
    ''' Like FAI310, except qcboDispCode is inserted at 2, which pushes qcboUpMode to 3.
    ''' </summary>
    Private Sub RetrieveFAI410()
        With FAI410
            .qtxtReportName.Text = RetrieveData()(0)
            .qcboInvSet.Text = RetrieveData()(1)
            .qcboDispCode.Text = RetrieveData()(2)
            .qcboUpMode.Text = RetrieveData()(3)
        End With

    End Sub
    ''' <summary>
    ''' RetrieveFAI510
    ''' </summary>
    Private Sub RetrieveFAI510()
        ' Same layout as FAI310: the name, qcboInvSet and qcboUpMode at 0, 1 and 2.
        With FAI510
            .qtxtReportName.Text = RetrieveData()(0)
            .qcboInvSet.Text = RetrieveData()(1)
            .qcboUpMode.Text = RetrieveData()(2)
        End With

    End Sub
    ''' <summary>
    ''' RetrieveFAI610
    ''' </summary>
    Private Sub RetrieveFAI610()
        ' Four entries: the name, a From and To date pair at 1 and 2, and qcboUpMode at 3.
        With FAI610
            .qtxtReportName.Text = RetrieveData()(0)
            ' Both dates are copied as text, with no parsing and no check that From comes before
            ' To.
            .qdatFromDate.Text = RetrieveData()(1)
            .qdatToDate.Text = RetrieveData()(2)
            .qcboUpMode.Text = RetrieveData()(3)
        End With

    End Sub


    ''' <summary>
    ''' RetrieveFAI710
    ''' </summary>
    Private Sub RetrieveFAI710()
        ' Reads 0 through 15: the name, the sort sequence, ten set fields, then four combos.
        With FAI710
            .qtxtReportName.Text = RetrieveData()(0)
            .qcboSortSeq.Text = RetrieveData()(1)

            ' qtxtSetN reads index N + 1 because the name and sort sequence occupy 0 and 1, so
            ' qtxtSet07 reads 8. FAI730 places controls with the same names at 76 to 85.
            .qtxtSet01.Text = RetrieveData()(2)
            .qtxtSet02.Text = RetrieveData()(3)
            .qtxtSet03.Text = RetrieveData()(4)
            .qtxtSet04.Text = RetrieveData()(5)
            .qtxtSet05.Text = RetrieveData()(6)
            .qtxtSet06.Text = RetrieveData()(7)

            .qtxtSet07.Text = RetrieveData()(8)
            .qtxtSet08.Text = RetrieveData()(9)
            .qtxtSet09.Text = RetrieveData()(10)
            .qtxtSet10.Text = RetrieveData()(11)

            ' Four combos at 12 to 15 end the sequence.
            .qcboAdded.Text = RetrieveData()(12)
            .qcboResolved.Text = RetrieveData()(13)
            .qcboTransferred.Text = RetrieveData()(14)
            .qcboLost.Text = RetrieveData()(15)
        End With

    End Sub

    ''' <summary>
    ''' RetrieveFAI730
    ''' </summary>
    Private Sub RetrieveFAI730()
        ' Shares indices 0 through 65 with FAI110 (name, categories, fifty type slots and sites),
        ' so the same formula applies; qtxtType5_10 is at 6 + 40 + 9 = 55. Reads up to 88, so at
        ' least 89 entries are needed.
        With FAI730
            .qtxtReportName.Text = RetrieveData()(0)
            .qcboCat1.Text = RetrieveData()(1)
            .qcboCat2.Text = RetrieveData()(2)
            .qcboCat3.Text = RetrieveData()(3)
            .qcboCat4.Text = RetrieveData()(4)
            .qcboCat5.Text = RetrieveData()(5)
            .qtxtType1_01.Text = RetrieveData()(6)
            .qtxtType1_02.Text = RetrieveData()(7)
            .qtxtType1_03.Text = RetrieveData()(8)
            .qtxtType1_04.Text = RetrieveData()(9)
            .qtxtType1_05.Text = RetrieveData()(10)
            .qtxtType1_06.Text = RetrieveData()(11)
            .qtxtType1_07.Text = RetrieveData()(12)
            .qtxtType1_08.Text = RetrieveData()(13)
            .qtxtType1_09.Text = RetrieveData()(14)
            .qtxtType1_10.Text = RetrieveData()(15)

            .qtxtType2_01.Text = RetrieveData()(16)
            .qtxtType2_02.Text = RetrieveData()(17)
            .qtxtType2_03.Text = RetrieveData()(18)
            .qtxtType2_04.Text = RetrieveData()(19)
            .qtxtType2_05.Text = RetrieveData()(20)
            .qtxtType2_06.Text = RetrieveData()(21)
            .qtxtType2_07.Text = RetrieveData()(22)
            .qtxtType2_08.Text = RetrieveData()(23)
            .qtxtType2_09.Text = RetrieveData()(24)
            .qtxtType2_10.Text = RetrieveData()(25)

            .qtxtType3_01.Text = RetrieveData()(26)
            .qtxtType3_02.Text = RetrieveData()(27)
            .qtxtType3_03.Text = RetrieveData()(28)
            .qtxtType3_04.Text = RetrieveData()(29)
            .qtxtType3_05.Text = RetrieveData()(30)
            .qtxtType3_06.Text = RetrieveData()(31)
            .qtxtType3_07.Text = RetrieveData()(32)
            .qtxtType3_08.Text = RetrieveData()(33)
            .qtxtType3_09.Text = RetrieveData()(34)
            .qtxtType3_10.Text = RetrieveData()(35)

            .qtxtType4_01.Text = RetrieveData()(36)
            .qtxtType4_02.Text = RetrieveData()(37)
            .qtxtType4_03.Text = RetrieveData()(38)
            .qtxtType4_04.Text = RetrieveData()(39)
            .qtxtType4_05.Text = RetrieveData()(40)
            .qtxtType4_06.Text = RetrieveData()(41)
            .qtxtType4_07.Text = RetrieveData()(42)
            .qtxtType4_08.Text = RetrieveData()(43)
            .qtxtType4_09.Text = RetrieveData()(44)
            .qtxtType4_10.Text = RetrieveData()(45)

            .qtxtType5_01.Text = RetrieveData()(46)
            .qtxtType5_02.Text = RetrieveData()(47)
            .qtxtType5_03.Text = RetrieveData()(48)
            .qtxtType5_04.Text = RetrieveData()(49)
            .qtxtType5_05.Text = RetrieveData()(50)
            .qtxtType5_06.Text = RetrieveData()(51)
            .qtxtType5_07.Text = RetrieveData()(52)
            .qtxtType5_08.Text = RetrieveData()(53)
            .qtxtType5_09.Text = RetrieveData()(54)
            .qtxtType5_10.Text = RetrieveData()(55)

            .qtxtSite01.Text = RetrieveData()(56)
            .qtxtSite02.Text = RetrieveData()(57)
            .qtxtSite03.Text = RetrieveData()(58)
            .qtxtSite04.Text = RetrieveData()(59)
            .qtxtSite05.Text = RetrieveData()(60)
            .qtxtSite06.Text = RetrieveData()(61)
            .qtxtSite07.Text = RetrieveData()(62)
            .qtxtSite08.Text = RetrieveData()(63)
            .qtxtSite09.Text = RetrieveData()(64)
            .qtxtSite10.Text = RetrieveData()(65)

            ' Where FAI110 reads buildings, this routine reads ten disp fields at 66 to 75, with
            ' slot n at 65 + n.
            .qtxtDisp01.Text = RetrieveData()(66)
            .qtxtDisp02.Text = RetrieveData()(67)
            .qtxtDisp03.Text = RetrieveData()(68)
            .qtxtDisp04.Text = RetrieveData()(69)
            .qtxtDisp05.Text = RetrieveData()(70)
            .qtxtDisp06.Text = RetrieveData()(71)
            .qtxtDisp07.Text = RetrieveData()(72)
            .qtxtDisp08.Text = RetrieveData()(73)
            .qtxtDisp09.Text = RetrieveData()(74)
            .qtxtDisp10.Text = RetrieveData()(75)

            ' Set fields at 76 to 85, with slot n at 75 + n, take the place of FAI110's room
            ' block.
            .qtxtSet01.Text = RetrieveData()(76)
            .qtxtSet02.Text = RetrieveData()(77)
            .qtxtSet03.Text = RetrieveData()(78)
            .qtxtSet04.Text = RetrieveData()(79)
            .qtxtSet05.Text = RetrieveData()(80)
            .qtxtSet06.Text = RetrieveData()(81)
            .qtxtSet07.Text = RetrieveData()(82)
            .qtxtSet08.Text = RetrieveData()(83)
            .qtxtSet09.Text = RetrieveData()(84)
            .qtxtSet10.Text = RetrieveData()(85)

            ' Three dates close the sequence at 86, 87 and 88, the positions that hold FAI110's
            ' local, state and federal fields.
            .qdatInvDate.Text = RetrieveData()(86)
            .qdatChangeDate.Text = RetrieveData()(87)
            .qdatDispDate.Text = RetrieveData()(88)
        End With

    End Sub

End Class
