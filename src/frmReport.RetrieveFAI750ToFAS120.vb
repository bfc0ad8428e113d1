' Fills the option panels of several report screens on frmReport from saved settings, with one
' Retrieve method per report. All but RetrieveFAI750 first call Preset.GetBulkTags to load a
' report's stored tag set. Only when that call returns True do they copy named values from
' Preset.BulkTagsValue into that panel's controls, so each GetBulkTags call must come before the
' reads that depend on it. RetrieveFAI750 instead copies values by position from RetrieveData. Key
' names are specific to each report: the report name comes from "Title" in most methods but from
' "RepName" for FAS070, and the end category is "CatEnd" in most but "CatTo" for FAS070.
Imports TELTANORSystem.Databases
Imports TELTANORSystem.Databases.GLDSYS
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI
Imports TELTANORSystem.GUI.Controls

Partial Public Class frmReport
    Inherits Form

#Region "Private Methods"

    ''' <summary>
    ''' Fills FAI750 by fixed position: index 0 is the report name, 1-5 the five category boxes, and
    ''' 6-55 five groups of ten Type fields, where group n starts at 6 + 10*(n-1), so Type3_01 is
    ''' 26. Then 56-65 are Site, 66-75 Disp, 76-85 Set and 86-88 the three dates. RetrieveData is
    ''' called again for every field, and its result must hold at least 89 entries in this order.
    ''' Inserting a field shifts every later index.
    ''' </summary>
    Private Sub RetrieveFAI750()
        With FAI750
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
            .qdatInvDate.Text = RetrieveData()(86)
            .qdatChangeDate.Text = RetrieveData()(87)
            .qdatDispDate.Text = RetrieveData()(88)
        End With
    End Sub

    Private Sub RetrieveFAS020()

        With FAS020
            ' The preset is looked up under the upper-cased report selection. When GetBulkTags
            ' returns False nothing is assigned, so the panel keeps whatever it showed before.
            If Preset.GetBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001") = True Then
                .qtxtReportName.Text = Preset.BulkTagsValue("Title", "")
            End If
        End With

    End Sub

    Private Sub RetrieveFAS030()

        With FAS030
            If Preset.GetBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001") = True Then
                .qtxtReportName.Text = Preset.BulkTagsValue("Title", "")
            End If
        End With

    End Sub

    Private Sub RetrieveFAS040()

        With FAS040
            ' The category controls are set through SelectedValue, which selects by item value,
            ' unlike FAS070, which matches display text with FindString.
            If Preset.GetBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001") = True Then
                .qtxtReportName.Text = Preset.BulkTagsValue("Title", "")
                .cmbBegCategory.SelectedValue = Preset.BulkTagsValue("CatFrom", "")
                .cmbEndCategory.SelectedValue = Preset.BulkTagsValue("CatEnd", "")
            End If
        End With

    End Sub

    ''' <summary>
    ''' Fills the FAS070 panel: plain fields first, then up to 16 sort slots with the matching break
    ''' choices, then 10 account fields, then 12 field-name and range rows. Each slot has its own
    ''' Try, so a failure in one slot skips only that slot.
    ''' </summary>
    Private Sub RetrieveFAS070()
        Dim savedBreak As String = ""
        Dim sortMnemonic As String
        Dim slot As Integer

        With FAS070
            ' Unlike the other methods, the preset id here is the fixed "FAS070" rather than the
            ' current report selection.
            If Preset.GetBulkTags(PresetSystem, "FAS070", "00", "0001") = True Then
                ' Clearing first means any control the preset does not set starts blank, not with
                ' values from an earlier preset.
                .ClearField()
                ' FindString picks the first item whose text begins with the stored string, so a
                ' shorter saved value still selects a longer entry that starts with it.
                .qcboDetailFormat.SelectedIndex = .qcboDetailFormat.FindString(Preset.BulkTagsValue("Detail", ""))
                .qtxtReportName.Text = Preset.BulkTagsValue("RepName", "")
                .cboCategoryFrom.SelectedIndex = .cboCategoryFrom.FindString(Preset.BulkTagsValue("CatFrom", ""))
                .cboCategoryTo.SelectedIndex = .cboCategoryTo.FindString(Preset.BulkTagsValue("CatTo", ""))
                .cboSiteFrom.SelectedIndex = .cboSiteFrom.FindString(Preset.BulkTagsValue("SiteFrom", ""))
                .cboSiteTo.SelectedIndex = .cboSiteTo.FindString(Preset.BulkTagsValue("SiteTo", ""))
                .qmtbAcq.Text = Preset.BulkTagsValue("AcqVal", "")

                ' The stored text is converted to a date on assignment. If it does not convert,
                ' the exception is swallowed and the date control keeps its current value.
                Try
                    .qdatFrom.Value = Preset.BulkTagsValue("datFrom", "")
                Catch ex As Exception
                End Try

                Try
                    .qdatTo.Value = Preset.BulkTagsValue("datTo", "")
                Catch ex As Exception
                End Try

                ' Read before the sort loop so that each break entry can be checked against it as
                ' soon as it is added.
                savedBreak = Preset.BulkTagsValue("Break", "")

                ' Sort slots 1-16 map key "Sort01" to control "qtxtSort01". Format(slot, "00")
                ' pads the number, so 7 gives "07".
                For slot = 1 To 16
                    ' Controls.Item returns Nothing for a name that is not there, and the .Text
                    ' access then throws. That, or a failed cast of a dictionary value, ends only
                    ' the current slot.
                    Try
                        sortMnemonic = Preset.BulkTagsValue("Sort" & Format(slot, "00"), "")
                        .UcSorts1.GroupBox1.Controls.Item("qtxtSort" & Format(slot, "00")).Text = sortMnemonic
                        If sortMnemonic.Length > 0 Then
                            ' The break list is built only from fields used as sorts, so the saved
                            ' break can be selected again only if its field is still among the
                            ' sort slots.
                            For Each entry As KeyValuePair(Of String, IMasterfileRetriever) In EntryPoint._SortDictionary
                                Dim field As M_FIELD_MASTER = entry.Value
                                Dim mnemonic As String = field.FieldMnemonic
                                If mnemonic = sortMnemonic Then
                                    ' Display text is the mnemonic padded to two characters, then
                                    ' " - ", then the field name. For example, mnemonic "A" with
                                    ' field name "Cost" gives "A  - Cost", with the item value "A
                                    ' ".
                                    .UcSorts1.qcbBreak.AddItem(mnemonic.PadRight(2, Chr(32)) & " - " & field.FieldName, mnemonic.PadRight(2, Chr(32)))
                                    ' The saved break is compared with the full display text, so a
                                    ' renamed field or a changed padding rule leaves the break
                                    ' unselected.
                                    If savedBreak = mnemonic.PadRight(2, Chr(32)) & " - " & field.FieldName Then
                                        .UcSorts1.qcbBreak.SelectedIndex = .UcSorts1.qcbBreak.FindStringExact(savedBreak)
                                    End If
                                End If
                            Next
                        End If
                    Catch ex As Exception
                    End Try
                Next

                ' Account slots use zero-padded names on both sides: slot 3 reads "Acct03" into
                ' control "qacct03".
                For slot = 1 To 10
                    Try
                        .UcAccountSelection1.grpAcctSelect.Controls.Item("qacct" & Format(slot, "00")).Text = Preset.BulkTagsValue("Acct" & Format(slot, "00"), "")
                    Catch ex As Exception
                    End Try
                Next

                ' Field-name rows use unpadded numbers: slot 7 reads "FldNam7" into
                ' "cboFieldName7". The range loops below use padded names such as "txtRangeFrom07"
                ' and "RangF07".
                For slot = 1 To 12
                    Try
                        CType(.UcAccountSelection1.grpRangeSelect.Controls.Item("cboFieldName" & slot.ToString), TELTANORComboBox).SelectedIndex = CType(.UcAccountSelection1.grpRangeSelect.Controls.Item("cboFieldName" & slot.ToString), TELTANORComboBox).FindString(Preset.BulkTagsValue("FldNam" & slot.ToString, ""))
                    Catch ex As Exception
                    End Try
                Next

                ' This must run after the field-name loop. A range value is loaded only when that
                ' row's field-name combo shows text, so a row with no selected field keeps an
                ' empty range.
                For slot = 1 To 12
                    Try
                        If .UcAccountSelection1.grpRangeSelect.Controls.Item("cboFieldName" & slot.ToString).Text.Length > 0 Then
                            .UcAccountSelection1.grpRangeSelect.Controls.Item("txtRangeFrom" & Format(slot, "00")).Text = Preset.BulkTagsValue("RangF" & Format(slot, "00"), "")
                        End If
                    Catch ex As Exception
                    End Try
                Next
                ' Same rule as the range-from loop: the To value is loaded only for rows whose
                ' field-name combo has text.
                For slot = 1 To 12
                    Try
                        If .UcAccountSelection1.grpRangeSelect.Controls.Item("cboFieldName" & slot.ToString).Text.Length > 0 Then
                            .UcAccountSelection1.grpRangeSelect.Controls.Item("txtRangeTo" & Format(slot, "00")).Text = Preset.BulkTagsValue("RangT" & Format(slot, "00"), "")
                        End If
                    Catch ex As Exception
                    End Try
                Next

            End If
        End With

    End Sub

    ''' <summary>
    ''' Fills FAS080 with report name, category and location ranges, a cutoff date and the cutoff
    ''' flag.
    ''' </summary>
    Private Sub RetrieveFAS080()

        With FAS080
            If Preset.GetBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001") = True Then
                .qtxtReportName.Text = Preset.BulkTagsValue("Title", "")
                .cmbBegCategory.SelectedValue = Preset.BulkTagsValue("CatFrom", "")
                .cmbEndCategory.SelectedValue = Preset.BulkTagsValue("CatEnd", "")
                .cmbBegLocation.SelectedValue = Preset.BulkTagsValue("LocFrom", "")
                .cmbEndLocation.SelectedValue = Preset.BulkTagsValue("LocEnd", "")
                ' Unlike the dates in FAS070, this date assignment has no Try, so a stored value
                ' that does not convert to a date throws to the caller and the cutoff flag below
                ' is not set.
                .qdtpCutoffDate.Value = Preset.BulkTagsValue("Date", "")
                Try
                    ' CBool accepts text such as "True" or "False". Any other text throws, is
                    ' swallowed, and leaves the check box as it was.
                    .qchkCutoff.Checked = CBool(Preset.BulkTagsValue("Cutoff", ""))
                Catch ex As Exception
                End Try
            End If
        End With

    End Sub

    ''' <summary>
    ''' Fills FAS090 with the report name, a category range and a date range. The dates are
    ''' converted on assignment without a Try.
    ''' </summary>
    Private Sub RetrieveFAS090()

        With FAS090
            If Preset.GetBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001") = True Then
                .qtxtReportName.Text = Preset.BulkTagsValue("Title", "")
                .cmbBegCategory.SelectedValue = Preset.BulkTagsValue("CatFrom", "")
                .cmbEndCategory.SelectedValue = Preset.BulkTagsValue("CatEnd", "")
                .qdtpDateFrom.Value = Preset.BulkTagsValue("DateFrom", "")
                .qdtpDateTo.Value = Preset.BulkTagsValue("DateTo", "")
            End If
        End With

    End Sub

    ''' <summary>
    ''' Reads the same keys as RetrieveFAS105, and category "To" comes from "CatEnd". A failed date
    ''' conversion here stops the method before DateTo is set.
    ''' </summary>
    Private Sub RetrieveFAS100()

        With FAS100
            If Preset.GetBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001") = True Then
                .qtxtReportName.Text = Preset.BulkTagsValue("Title", "")
                .cmbDetailSort.SelectedValue = Preset.BulkTagsValue("Sort", "")
                .qtxtBegTag.Text = Preset.BulkTagsValue("TagFrom", "")
                .qtxtEndTag.Text = Preset.BulkTagsValue("TagTo", "")
                .cboCategoryFrom.SelectedValue = Preset.BulkTagsValue("CatFrom", "")
                .cboCategoryTo.SelectedValue = Preset.BulkTagsValue("CatEnd", "")
                .cmbBegLocation.SelectedValue = Preset.BulkTagsValue("LocFrom", "")
                .cmbEndLocation.SelectedValue = Preset.BulkTagsValue("LocEnd", "")
                .qdtpDateFrom.Value = Preset.BulkTagsValue("DateFrom", "")
                .qdtpDateTo.Value = Preset.BulkTagsValue("DateTo", "")
            End If
        End With

    End Sub

    ''' <summary>
    ''' Same keys and order as RetrieveFAS100, applied to the FAS105 panel.
    ''' </summary>
    Private Sub RetrieveFAS105()

        With FAS105
            If Preset.GetBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001") = True Then
                .qtxtReportName.Text = Preset.BulkTagsValue("Title", "")
                .cmbDetailSort.SelectedValue = Preset.BulkTagsValue("Sort", "")
                .qtxtBegTag.Text = Preset.BulkTagsValue("TagFrom", "")
                .qtxtEndTag.Text = Preset.BulkTagsValue("TagTo", "")
                .cboCategoryFrom.SelectedValue = Preset.BulkTagsValue("CatFrom", "")
                .cboCategoryTo.SelectedValue = Preset.BulkTagsValue("CatEnd", "")
                .cmbBegLocation.SelectedValue = Preset.BulkTagsValue("LocFrom", "")
                .cmbEndLocation.SelectedValue = Preset.BulkTagsValue("LocEnd", "")
                .qdtpDateFrom.Value = Preset.BulkTagsValue("DateFrom", "")
                .qdtpDateTo.Value = Preset.BulkTagsValue("DateTo", "")
            End If
        End With

    End Sub

    ''' <summary>
    ''' Like RetrieveFAS100, but with a serial range ("SerFrom"/"SerTo") instead of a tag range,
    ''' plus two option combos set after the dates.
    ''' </summary>
    Private Sub RetrieveFAS108()

        With FAS108
            If Preset.GetBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001") = True Then
                .qtxtReportName.Text = Preset.BulkTagsValue("Title", "")
                .cmbDetailSort.SelectedValue = Preset.BulkTagsValue("Sort", "")
                .qtxtBegSerial.Text = Preset.BulkTagsValue("SerFrom", "")
                .qtxtEndSerial.Text = Preset.BulkTagsValue("SerTo", "")
                .cboCategoryFrom.SelectedValue = Preset.BulkTagsValue("CatFrom", "")
                .cboCategoryTo.SelectedValue = Preset.BulkTagsValue("CatEnd", "")
                .cmbBegLocation.SelectedValue = Preset.BulkTagsValue("LocFrom", "")
                .cmbEndLocation.SelectedValue = Preset.BulkTagsValue("LocEnd", "")
                .qdtpDateFrom.Value = Preset.BulkTagsValue("DateFrom", "")
                .qdtpDateTo.Value = Preset.BulkTagsValue("DateTo", "")
                ' These two combos come after the date assignments, so a date that fails to
                ' convert leaves them unset.
                .cmbIncludeNoSerial.SelectedValue = Preset.BulkTagsValue("Incl", "")
                .cmbPrintTabBarCode.SelectedValue = Preset.BulkTagsValue("PrtBC", "")
            End If
        End With

    End Sub

    ''' <summary>
    ''' Fills FAS110 with a project range ("PrjFrom"/"PrjTo") in place of categories, plus the
    ''' location and date ranges.
    ''' </summary>
    Private Sub RetrieveFAS110()

        With FAS110
            If Preset.GetBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001") = True Then
                .qtxtReportName.Text = Preset.BulkTagsValue("Title", "")
                .qtxtBegProject.Text = Preset.BulkTagsValue("PrjFrom", "")
                .qtxtEndProject.Text = Preset.BulkTagsValue("PrjTo", "")
                .cmbBegLocation.SelectedValue = Preset.BulkTagsValue("LocFrom", "")
                .cmbEndLocation.SelectedValue = Preset.BulkTagsValue("LocEnd", "")
                .qdtpDateFrom.Value = Preset.BulkTagsValue("DateFrom", "")
                .qdtpDateTo.Value = Preset.BulkTagsValue("DateTo", "")
            End If
        End With

    End Sub

    ''' <summary>
    ''' Fills FAS120 with the report name, category and location ranges, and a single period-end
    ''' date.
    ''' </summary>
    Private Sub RetrieveFAS120()

        With FAS120
            If Preset.GetBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001") = True Then
                .qtxtReportName.Text = Preset.BulkTagsValue("Title", "")
                .cboCategoryFrom.SelectedValue = Preset.BulkTagsValue("CatFrom", "")
                .cboCategoryTo.SelectedValue = Preset.BulkTagsValue("CatEnd", "")
                .cmbBegLocation.SelectedValue = Preset.BulkTagsValue("LocFrom", "")
                .cmbEndLocation.SelectedValue = Preset.BulkTagsValue("LocEnd", "")
                ' Only one date here. It is converted on assignment with no Try, so a value that
                ' does not convert throws to the caller.
                .qdtpPeriodEnd.Value = Preset.BulkTagsValue("PrdEnd", "")
            End If
        End With

    End Sub

#End Region

End Class
