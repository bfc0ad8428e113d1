Imports TELTANORSystem.GUI
Imports TELTANORSystem.GUI.Controls

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

#Region "Fields"
#End Region

#Region "Methods"
    ''' <summary>
    ''' Saves the FAS040 title and category range under the upper-cased report selection.
    ''' </summary>
    Public Sub SaveFAS040()
        With FAS040

            'Care should be taken to validate each UserControls data
            'iteratively so that a strict validation or massage message 
            'will be notified, even if the required data is a point of concern

            Try
                ' The Boolean result is not checked and any exception is discarded, so the preset
                ' is saved whether or not validation passes.
                ValidateChildren()  'Because the Report Name is required.
            Catch ex As Exception

            End Try
            Preset.AddBulkTagValue("Title", .qtxtReportName.Text)
            ' SelectedValue is empty when no item is selected, which GetData reads as the open end.
            Preset.AddBulkTagValue("CatFrom", .cmbBegCategory.SelectedValue.ToString)
            Preset.AddBulkTagValue("CatEnd", .cmbEndCategory.SelectedValue.ToString)
            Preset.SaveBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Saves the FAS070 options: detail format, category, site and date ranges, break, 16 sorts, 10
    ''' accounts and 12 field ranges. Failures are caught per block or per slot, so a partial preset
    ''' can still be saved.
    ''' </summary>
    Public Sub SaveFAS070()

        Dim sSort As String = Nothing
        Dim sAccount As String = Nothing
        Dim sDetail As String = Nothing

        With FAS070

            Try
                ' One Try covers every tag in this block, so the first failure skips the rest of
                ' it. An unselected list (SelectedIndex -1) or an empty item text throws here, and
                ' then RepName through Break are not added. Only the first character of the chosen
                ' format is kept.
                Preset.AddBulkTagValue("Detail", .qcboDetailFormat.Items(.qcboDetailFormat.SelectedIndex).ToString.Substring(0, 1), True)
                Preset.AddBulkTagValue("RepName", .qtxtReportName.Text)
                Dim sCatFromDesc As Object = .cboCategoryFrom.Items(.cboCategoryFrom.SelectedIndex)
                ' Category and site limits are taken from the combo Text rather than SelectedValue
                ' as in the other reports, so the displayed text is what gets stored.
                Preset.AddBulkTagValue("CatFrom", .cboCategoryFrom.Text)
                Preset.AddBulkTagValue("CatTo", .cboCategoryTo.Text)
                Preset.AddBulkTagValue("SiteFrom", .cboSiteFrom.Text)
                Preset.AddBulkTagValue("SiteTo", .cboSiteTo.Text)
                Preset.AddBulkTagValue("AcqVal", .qmtbAcq.Text)
                Preset.AddBulkTagValue("datFrom", .qdatFrom.Text)
                Preset.AddBulkTagValue("datTo", .qdatTo.Text)
                Preset.AddBulkTagValue("Break", .UcSorts1.qcbBreak.Items(.UcSorts1.qcbBreak.SelectedIndex).ToString)

            Catch ex As Exception

            End Try

            For iSortCount As Integer = 1 To 16
                Try
                    ' Control names and tag keys are padded to two digits, so slot 7 reads
                    ' qtxtSort07 and stores Sort07. A missing control comes back as Nothing and
                    ' .Text throws. Each iteration has its own Try, so only that slot is skipped.
                    sSort = DirectCast(.UcSorts1.GroupBox1.Controls("qtxtSort" & String.Format("{0:00}", Val(iSortCount))), TELTANORTextBox).Text
                    Preset.AddBulkTagValue("Sort" & String.Format("{0:00}", iSortCount), sSort)
                Catch ex As Exception

                End Try

            Next

            For iAccountCount As Integer = 1 To 10
                Try
                    sAccount = DirectCast(.UcAccountSelection1.grpAcctSelect.Controls("qacct" & String.Format("{0:00}", Val(iAccountCount))), TELTANORAccountClass).FormattedText
                    Preset.AddBulkTagValue("Acct" & String.Format("{0:00}", iAccountCount), sAccount)
                Catch ex As Exception

                End Try

            Next

            For iRangeCount As Integer = 1 To 12
                Try
                    ' The field-name combos are not padded (cboFieldName3) while the range text
                    ' boxes are (txtRangeFrom03). The two names must be built differently to match
                    ' the controls.
                    sDetail = DirectCast(.UcAccountSelection1.grpRangeSelect.Controls("cboFieldName" & iRangeCount.ToString), TELTANORComboBox).Text
                    ' A From value is stored only when that slot has a field name chosen. An empty
                    ' slot leaves no RangF tag at all.
                    If sDetail.Length > 0 Then
                        sDetail = DirectCast(.UcAccountSelection1.grpRangeSelect.Controls("txtRangeFrom" & String.Format("{0:00}", Val(iRangeCount))), TELTANORTextBox).Text
                        Preset.AddBulkTagValue("RangF" & String.Format("{0:00}", iRangeCount), sDetail)
                    End If
                Catch ex As Exception

                End Try

            Next

            For iRangeCount As Integer = 1 To 12
                Try
                    sDetail = DirectCast(.UcAccountSelection1.grpRangeSelect.Controls("cboFieldName" & iRangeCount.ToString), TELTANORComboBox).Text
                    ' Same rule as the From loop: RangT is written only when that slot's field
                    ' name is not empty.
                    If sDetail.Length > 0 Then
                        sDetail = DirectCast(.UcAccountSelection1.grpRangeSelect.Controls("txtRangeTo" & String.Format("{0:00}", Val(iRangeCount))), TELTANORTextBox).Text
                        Preset.AddBulkTagValue("RangT" & String.Format("{0:00}", iRangeCount), sDetail)
                    End If
                Catch ex As Exception

                End Try

            Next

            For iRangeCount As Integer = 1 To 12
                Try
                    Dim sFldName As String = DirectCast(.UcAccountSelection1.grpRangeSelect.Controls("cboFieldName" & iRangeCount.ToString), TELTANORComboBox).Text
                    ' Written for every slot, even when empty, and with an unpadded key (FldNam3),
                    ' unlike RangF03 and RangT03. Whatever reads the preset has to use the same
                    ' key forms.
                    Preset.AddBulkTagValue("FldNam" & iRangeCount.ToString, sFldName)
                Catch ex As Exception

                End Try

            Next

        End With

        ' Uses the fixed key FAS070, not _ReportSelection, so this preset is stored under that
        ' name whatever the current selection is.
        Preset.SaveBulkTags(PresetSystem, "FAS070", "00", "0001")

    End Sub

    ''' <summary>
    ''' Saves the FAS080 options: title, category and location ranges, cutoff date and the cutoff
    ''' flag.
    ''' </summary>
    Public Sub SaveFAS080()
        With FAS080

            'Care should be taken to validate each UserControls data
            'iteratively so that a strict validation or massage message 
            'will be notified, even if the required data is a point of concern

            Try
                ValidateChildren()  'Because the Report Name is required.
            Catch ex As Exception

            End Try
            Preset.AddBulkTagValue("Title", .qtxtReportName.Text)
            Preset.AddBulkTagValue("CatFrom", .cmbBegCategory.SelectedValue.ToString)
            Preset.AddBulkTagValue("CatEnd", .cmbEndCategory.SelectedValue.ToString)
            Preset.AddBulkTagValue("LocFrom", .cmbBegLocation.SelectedValue.ToString)
            Preset.AddBulkTagValue("LocEnd", .cmbEndLocation.SelectedValue.ToString)
            Preset.AddBulkTagValue("Date", .qdtpCutoffDate.DateOnScreen.ToString)
            ' Checked.ToString stores the text True or False.
            Preset.AddBulkTagValue("Cutoff", .qchkCutoff.Checked.ToString)
            Preset.SaveBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Saves the FAS090 title, category range and date range.
    ''' </summary>
    Public Sub SaveFAS090()
        With FAS090

            'Care should be taken to validate each UserControls data
            'iteratively so that a strict validation or massage message 
            'will be notified, even if the required data is a point of concern

            Try
                ValidateChildren()  'Because the Report Name is required.
            Catch ex As Exception

            End Try
            Preset.AddBulkTagValue("Title", .qtxtReportName.Text)
            Preset.AddBulkTagValue("CatFrom", .cmbBegCategory.SelectedValue.ToString)
            Preset.AddBulkTagValue("CatEnd", .cmbEndCategory.SelectedValue.ToString)
            Preset.AddBulkTagValue("DateFrom", .qdtpDateFrom.DateOnScreen.ToString)
            Preset.AddBulkTagValue("DateTo", .qdtpDateTo.DateOnScreen.ToString)
            Preset.SaveBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Saves the FAS100 options: title, detail sort, tag, category, location and date ranges.
    ''' </summary>
    Public Sub SaveFAS100()
        With FAS100

            'Care should be taken to validate each UserControls data
            'iteratively so that a strict validation or massage message 
            'will be notified, even if the required data is a point of concern

            Try
                ValidateChildren()  'Because the Report Name is required.
            Catch ex As Exception

            End Try
            Preset.AddBulkTagValue("Title", .qtxtReportName.Text)
            Preset.AddBulkTagValue("Sort", .cmbDetailSort.SelectedValue.ToString)
            Preset.AddBulkTagValue("TagFrom", .qtxtBegTag.Text)
            Preset.AddBulkTagValue("TagTo", .qtxtEndTag.Text)
            Preset.AddBulkTagValue("CatFrom", .cboCategoryFrom.SelectedValue.ToString)
            Preset.AddBulkTagValue("CatEnd", .cboCategoryTo.SelectedValue.ToString)
            Preset.AddBulkTagValue("LocFrom", .cmbBegLocation.SelectedValue.ToString)
            Preset.AddBulkTagValue("LocEnd", .cmbEndLocation.SelectedValue.ToString)
            Preset.AddBulkTagValue("DateFrom", .qdtpDateFrom.DateOnScreen.ToString)
            Preset.AddBulkTagValue("DateTo", .qdtpDateTo.DateOnScreen.ToString)
            Preset.SaveBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Uses exactly the same tag keys as SaveFAS100. Only the user control read and the report key
    ''' differ.
    ''' </summary>
    Public Sub SaveFAS105()
        With FAS105

            'Care should be taken to validate each UserControls data
            'iteratively so that a strict validation or massage message 
            'will be notified, even if the required data is a point of concern

            Try
                ValidateChildren()  'Because the Report Name is required.
            Catch ex As Exception

            End Try
            Preset.AddBulkTagValue("Title", .qtxtReportName.Text)
            Preset.AddBulkTagValue("Sort", .cmbDetailSort.SelectedValue.ToString)
            Preset.AddBulkTagValue("TagFrom", .qtxtBegTag.Text)
            Preset.AddBulkTagValue("TagTo", .qtxtEndTag.Text)
            Preset.AddBulkTagValue("CatFrom", .cboCategoryFrom.SelectedValue.ToString)
            Preset.AddBulkTagValue("CatEnd", .cboCategoryTo.SelectedValue.ToString)
            Preset.AddBulkTagValue("LocFrom", .cmbBegLocation.SelectedValue.ToString)
            Preset.AddBulkTagValue("LocEnd", .cmbEndLocation.SelectedValue.ToString)
            Preset.AddBulkTagValue("DateFrom", .qdtpDateFrom.DateOnScreen.ToString)
            Preset.AddBulkTagValue("DateTo", .qdtpDateTo.DateOnScreen.ToString)
            Preset.SaveBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Like SaveFAS100, but with a serial range in place of the tag range, plus the include and
    ''' bar-code choices.
    ''' </summary>
    Public Sub SaveFAS108()
        With FAS108

            'Care should be taken to validate each UserControls data
            'iteratively so that a strict validation or massage message 
            'will be notified, even if the required data is a point of concern

            Try
                ValidateChildren()  'Because the Report Name is required.
            Catch ex As Exception

            End Try
            Preset.AddBulkTagValue("Title", .qtxtReportName.Text)
            Preset.AddBulkTagValue("Sort", .cmbDetailSort.SelectedValue.ToString)
            Preset.AddBulkTagValue("SerFrom", .qtxtBegSerial.Text)
            Preset.AddBulkTagValue("SerTo", .qtxtEndSerial.Text)
            Preset.AddBulkTagValue("CatFrom", .cboCategoryFrom.SelectedValue.ToString)
            Preset.AddBulkTagValue("CatEnd", .cboCategoryTo.SelectedValue.ToString)
            Preset.AddBulkTagValue("LocFrom", .cmbBegLocation.SelectedValue.ToString)
            Preset.AddBulkTagValue("LocEnd", .cmbEndLocation.SelectedValue.ToString)
            Preset.AddBulkTagValue("DateFrom", .qdtpDateFrom.DateOnScreen.ToString)
            Preset.AddBulkTagValue("DateTo", .qdtpDateTo.DateOnScreen.ToString)
            Preset.AddBulkTagValue("Incl", .cmbIncludeNoSerial.SelectedValue.ToString)
            Preset.AddBulkTagValue("PrtBC", .cmbPrintTabBarCode.SelectedValue.ToString)
            Preset.SaveBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001")
        End With

    End Sub

    ''' <summary>
    ''' Saves the FAS110 title, project, location and date ranges. No category range is stored for
    ''' this report.
    ''' </summary>
    Public Sub SaveFAS110()
        With FAS110

            'Care should be taken to validate each UserControls data
            'iteratively so that a strict validation or massage message 
            'will be notified, even if the required data is a point of concern

            Try
                ValidateChildren()  'Because the Report Name is required.
            Catch ex As Exception

            End Try
            Preset.AddBulkTagValue("Title", .qtxtReportName.Text)
            Preset.AddBulkTagValue("PrjFrom", .qtxtBegProject.Text)
            Preset.AddBulkTagValue("PrjTo", .qtxtEndProject.Text)
            Preset.AddBulkTagValue("LocFrom", .cmbBegLocation.SelectedValue.ToString)
            Preset.AddBulkTagValue("LocEnd", .cmbEndLocation.SelectedValue.ToString)
            Preset.AddBulkTagValue("DateFrom", .qdtpDateFrom.DateOnScreen.ToString)
            Preset.AddBulkTagValue("DateTo", .qdtpDateTo.DateOnScreen.ToString)



            Preset.SaveBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Saves the FAS120 title, category and location ranges and the period end date.
    ''' </summary>
    Public Sub SaveFAS120()
        With FAS120

            'Care should be taken to validate each UserControls data
            'iteratively so that a strict validation or massage message 
            'will be notified, even if the required data is a point of concern

            Try
                ValidateChildren()  'Because the Report Name is required.
            Catch ex As Exception

            End Try
            Preset.AddBulkTagValue("Title", .qtxtReportName.Text)
            Preset.AddBulkTagValue("CatFrom", .cboCategoryFrom.SelectedValue.ToString)
            Preset.AddBulkTagValue("CatEnd", .cboCategoryTo.SelectedValue.ToString)
            Preset.AddBulkTagValue("LocFrom", .cmbBegLocation.SelectedValue.ToString)
            Preset.AddBulkTagValue("LocEnd", .cmbEndLocation.SelectedValue.ToString)
            Preset.AddBulkTagValue("PrdEnd", .qdtpPeriodEnd.DateOnScreen.ToString)
            Preset.SaveBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001")
        End With
    End Sub

    Public Sub SaveFAS125()
        With FAS125

            'Care should be taken to validate each UserControls data
            'iteratively so that a strict validation or massage message 
            'will be notified, even if the required data is a point of concern

            Try
                ValidateChildren()  'Because the Report Name is required.
            Catch ex As Exception

            End Try
            Preset.AddBulkTagValue("Title", .qtxtReportName.Text)
            Preset.AddBulkTagValue("CatFrom", .cboCategoryFrom.SelectedValue.ToString)
            Preset.AddBulkTagValue("CatEnd", .cboCategoryTo.SelectedValue.ToString)
            Preset.AddBulkTagValue("LocFrom", .cmbBegLocation.SelectedValue.ToString)
            Preset.AddBulkTagValue("LocEnd", .cmbEndLocation.SelectedValue.ToString)
            Preset.AddBulkTagValue("PrdEnd", .qdtpPeriodEnd.DateOnScreen.ToString)
            ' The skip amount is stored as typed. It is not checked as a number here.
            Preset.AddBulkTagValue("SkipAmt", .qtxtSkipLessThan.Text)
            Preset.SaveBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001")

        End With
    End Sub

    ''' <summary>
    ''' Saves the FAS127 options: title, period end, skip amount, six primary sorts and the numbered
    ''' range pairs. Every control read below must exist under its exact name, or the method stops.
    ''' </summary>
    Public Sub SaveFAS127()
        With FAS127
            Dim idx As Integer
            Dim txt As TELTANORSystem.GUI.Controls.TELTANORTextBox
            Dim cbo As TELTANORSystem.GUI.Controls.TELTANORComboBox

            'Care should be taken to validate each UserControls data
            'iteratively so that a strict validation or massage message 
            'will be notified, even if the required data is a point of concern

            Try
                ValidateChildren()  'Because the Report Name is required.
            Catch ex As Exception

            End Try
            Preset.AddBulkTagValue("Title", .qtxtReportName.Text)
            Preset.AddBulkTagValue("PrdEnd", .qdtpPeriodEnd.DateOnScreen.ToString)
            Preset.AddBulkTagValue("SkipAmt", .qtxtSkipLessThan.Text)

            'Save primary sorts
            For idx = 1 To 6
                ' This method has no Try around its loops. A missing control throws here and
                ' ends the method before SaveBulkTags, so none of
                ' this report's tags are saved. Keys are unpadded (Sort1 to Sort6), unlike the
                ' Sort01 form in FAS070.
                cbo = DirectCast(.grpGroupBox.Controls("qcmbPrimarySort" & idx.ToString), _
                                 TELTANORSystem.GUI.Controls.TELTANORComboBox)
                Preset.AddBulkTagValue("Sort" & idx.ToString, cbo.SelectedValue.ToString)
            Next idx

            'Save secondary sorts
            For idx = 1 To 10
                ' Ten category pairs, saved as CatFrm1/CatTo1 through CatFrm10/CatTo10.
                txt = DirectCast(.grpGroupBox.Controls("qtxtCatFrom" & idx.ToString), _
                           TELTANORSystem.GUI.Controls.TELTANORTextBox)
                Preset.AddBulkTagValue("CatFrm" & idx.ToString, txt.Text)
                txt = DirectCast(.grpGroupBox.Controls("qtxtCatTo" & idx.ToString), _
                           TELTANORSystem.GUI.Controls.TELTANORTextBox)
                Preset.AddBulkTagValue("CatTo" & idx.ToString, txt.Text)
            Next idx

            ' Seven slots each for function, location and GL fund ranges, keyed FctFrm/FctTo,
            ' LocFrm/LocTo and FndFrm/FndTo plus the slot number.
            For idx = 1 To 7
                txt = DirectCast(.grpGroupBox.Controls("qtxtFunctionFrom" & idx.ToString), _
                          TELTANORSystem.GUI.Controls.TELTANORTextBox)
                Preset.AddBulkTagValue("FctFrm" & idx.ToString, txt.Text)
                txt = DirectCast(.grpGroupBox.Controls("qtxtFunctionTo" & idx.ToString), _
                          TELTANORSystem.GUI.Controls.TELTANORTextBox)
                Preset.AddBulkTagValue("FctTo" & idx.ToString, txt.Text)

                txt = DirectCast(.grpGroupBox.Controls("qtxtLocationFrom" & idx.ToString), _
                          TELTANORSystem.GUI.Controls.TELTANORTextBox)
                Preset.AddBulkTagValue("LocFrm" & idx.ToString, txt.Text)
                txt = DirectCast(.grpGroupBox.Controls("qtxtLocationTo" & idx.ToString), _
                          TELTANORSystem.GUI.Controls.TELTANORTextBox)
                Preset.AddBulkTagValue("LocTo" & idx.ToString, txt.Text)

                txt = DirectCast(.grpGroupBox.Controls("qtxtGLFundFrom" & idx.ToString), _
                          TELTANORSystem.GUI.Controls.TELTANORTextBox)
                Preset.AddBulkTagValue("FndFrm" & idx.ToString, txt.Text)
                txt = DirectCast(.grpGroupBox.Controls("qtxtGLFundTo" & idx.ToString), _
                          TELTANORSystem.GUI.Controls.TELTANORTextBox)
                Preset.AddBulkTagValue("FndTo" & idx.ToString, txt.Text)

            Next idx

            ' Eight slots each for local, state and federal ranges, keyed PLFrm/PLTo, PSFrm/PSTo
            ' and PFFrm/PFTo plus the slot number.
            For idx = 1 To 8
                txt = DirectCast(.grpGroupBox.Controls("qtxtLocalFrom" & idx.ToString), _
                          TELTANORSystem.GUI.Controls.TELTANORTextBox)
                Preset.AddBulkTagValue("PLFrm" & idx.ToString, txt.Text)
                txt = DirectCast(.grpGroupBox.Controls("qtxtLocalTo" & idx.ToString), _
                          TELTANORSystem.GUI.Controls.TELTANORTextBox)
                Preset.AddBulkTagValue("PLTo" & idx.ToString, txt.Text)
                txt = DirectCast(.grpGroupBox.Controls("qtxtStateFrom" & idx.ToString), _
                          TELTANORSystem.GUI.Controls.TELTANORTextBox)
                Preset.AddBulkTagValue("PSFrm" & idx.ToString, txt.Text)
                txt = DirectCast(.grpGroupBox.Controls("qtxtStateTo" & idx.ToString), _
                          TELTANORSystem.GUI.Controls.TELTANORTextBox)
                Preset.AddBulkTagValue("PSTo" & idx.ToString, txt.Text)
                txt = DirectCast(.grpGroupBox.Controls("qtxtFederalFrom" & idx.ToString), _
                          TELTANORSystem.GUI.Controls.TELTANORTextBox)
                Preset.AddBulkTagValue("PFFrm" & idx.ToString, txt.Text)
                txt = DirectCast(.grpGroupBox.Controls("qtxtFederalTo" & idx.ToString), _
                          TELTANORSystem.GUI.Controls.TELTANORTextBox)
                Preset.AddBulkTagValue("PFTo" & idx.ToString, txt.Text)
            Next idx


            Preset.SaveBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Saves the FAS130 title, building and location ranges. SaveFAS131 stores the same keys under
    ''' its own report key.
    ''' </summary>
    Public Sub SaveFAS130()
        With FAS130

            'Care should be taken to validate each UserControls data
            'iteratively so that a strict validation or massage message 
            'will be notified, even if the required data is a point of concern

            Try
                ValidateChildren()  'Because the Report Name is required.
            Catch ex As Exception

            End Try
            Preset.AddBulkTagValue("Title", .qtxtReportName.Text)
            Preset.AddBulkTagValue("BldFrom", .qtxtBegBuilding.Text)
            Preset.AddBulkTagValue("BldTo", .qtxtEndBuilding.Text)
            Preset.AddBulkTagValue("LocFrom", .cmbBegLocation.SelectedValue.ToString)
            Preset.AddBulkTagValue("LocEnd", .cmbEndLocation.SelectedValue.ToString)
            Preset.SaveBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001")
        End With
    End Sub

    Public Sub SaveFAS131()
        With FAS131

            'Care should be taken to validate each UserControls data
            'iteratively so that a strict validation or massage message 
            'will be notified, even if the required data is a point of concern

            Try
                ValidateChildren()  'Because the Report Name is required.
            Catch ex As Exception

            End Try
            Preset.AddBulkTagValue("Title", .qtxtReportName.Text)
            Preset.AddBulkTagValue("BldFrom", .qtxtBegBuilding.Text)
            Preset.AddBulkTagValue("BldTo", .qtxtEndBuilding.Text)
            Preset.AddBulkTagValue("LocFrom", .cmbBegLocation.SelectedValue.ToString)
            Preset.AddBulkTagValue("LocEnd", .cmbEndLocation.SelectedValue.ToString)
            Preset.SaveBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Saves the FAS140 title, year, location and category ranges. The years are stored as typed
    ''' text.
    ''' </summary>
    Public Sub SaveFAS140()
        With FAS140

            'Care should be taken to validate each UserControls data
            'iteratively so that a strict validation or massage message 
            'will be notified, even if the required data is a point of concern

            Try
                ValidateChildren()  'Because the Report Name is required.
            Catch ex As Exception

            End Try
            Preset.AddBulkTagValue("Title", .qtxtReportName.Text)
            Preset.AddBulkTagValue("YearFrom", .qtxtBegYear.Text)
            Preset.AddBulkTagValue("YearTo", .qtxtEndYear.Text)
            Preset.AddBulkTagValue("LocFrom", .cmbBegLocation.SelectedValue.ToString)
            Preset.AddBulkTagValue("LocEnd", .cmbEndLocation.SelectedValue.ToString)
            Preset.AddBulkTagValue("CatFrom", .cmbBegCategory.SelectedValue.ToString)
            Preset.AddBulkTagValue("CatEnd", .cmbEndCategory.SelectedValue.ToString)
            Preset.SaveBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001")
        End With
    End Sub

#End Region

End Class
