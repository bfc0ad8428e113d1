' These routines load a saved preset for the selected report into that report's panel of controls,
' and they send the Save Presets menu choice to the matching save routine. Each Retrieve method
' asks Preset.GetBulkTags for the record keyed by PresetSystem, the upper-cased _ReportSelection,
' "00" and "0001". Only when that call returns True does the method read named values with
' BulkTagsValue, which defaults to an empty string, and write them into the Text or SelectedValue
' of the panel's controls. For repeated groups of controls, both the control name and the tag name
' are built from a base plus an index, so the two naming schemes must stay in step.
Imports TELTANORSystem.GUI.Controls

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

#Region " Class/Form Level "

#End Region

#Region " Retrieve Presets "
    ''' <summary>
    ''' The fields are filled in order and there is no Try. If "PrdEnd" is missing, CDate("") throws
    ''' an InvalidCastException to the caller, and the title, category and location values set
    ''' before it stay applied while SkipAmt is not loaded.
    ''' </summary>
    Private Sub RetrieveFAS125()
        With FAS125
            ' When the lookup returns False nothing is touched, so the panel keeps whatever values
            ' it already shows.
            If Preset.GetBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001") Then
                .qtxtReportName.Text = Preset.BulkTagsValue("Title", "")
                .cboCategoryFrom.SelectedValue = Preset.BulkTagsValue("CatFrom", "")
                .cboCategoryTo.SelectedValue = Preset.BulkTagsValue("CatEnd", "")
                .cmbBegLocation.SelectedValue = Preset.BulkTagsValue("LocFrom", "")
                .cmbEndLocation.SelectedValue = Preset.BulkTagsValue("LocEnd", "")
                .qdtpPeriodEnd.Value = CDate(Preset.BulkTagsValue("PrdEnd", ""))
                .qtxtSkipLessThan.Text = Preset.BulkTagsValue("SkipAmt", "")
            End If
        End With
    End Sub

    Private Sub RetrieveFAS127()
        With FAS127
            ' Exiting early on a failed lookup gives the same result as the If blocks in the other
            ' retrieve routines.
            If Not Preset.GetBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001") Then Exit Sub
            .qtxtReportName.Text = Preset.BulkTagsValue("Title", "")
            .qdtpPeriodEnd.Value = CDate(Preset.BulkTagsValue("PrdEnd", ""))
            .qtxtSkipLessThan.Text = Preset.BulkTagsValue("SkipAmt", "")
            ' Controls are found by name in grpGroupBox.Controls, which returns Nothing for an
            ' unknown key. Each of qcmbPrimarySort1 to qcmbPrimarySort6 must therefore sit
            ' directly in that group box and be a TELTANORComboBox. Otherwise the assignment fails
            ' with a NullReferenceException or an InvalidCastException.
            For index As Integer = 1 To 6
                DirectCast(.grpGroupBox.Controls("qcmbPrimarySort" & index.ToString), TELTANORComboBox).SelectedValue = Preset.BulkTagsValue("Sort" & index.ToString, "")
            Next
            ' Tag and control names differ in spelling. For index 3, tag CatFrm3 goes to
            ' qtxtCatFrom3 and tag CatTo3 goes to qtxtCatTo3.
            For index As Integer = 1 To 10
                DirectCast(.grpGroupBox.Controls("qtxtCatFrom" & index.ToString), TELTANORTextBox).Text = Preset.BulkTagsValue("CatFrm" & index.ToString, "")
                DirectCast(.grpGroupBox.Controls("qtxtCatTo" & index.ToString), TELTANORTextBox).Text = Preset.BulkTagsValue("CatTo" & index.ToString, "")
            Next
            ' There are seven rows, and each holds three from/to pairs. The tag prefixes Fct, Loc
            ' and Fnd map to the Function, Location and GLFund text boxes.
            For index As Integer = 1 To 7
                DirectCast(.grpGroupBox.Controls("qtxtFunctionFrom" & index.ToString), TELTANORTextBox).Text = Preset.BulkTagsValue("FctFrm" & index.ToString, "")
                DirectCast(.grpGroupBox.Controls("qtxtFunctionTo" & index.ToString), TELTANORTextBox).Text = Preset.BulkTagsValue("FctTo" & index.ToString, "")
                DirectCast(.grpGroupBox.Controls("qtxtLocationFrom" & index.ToString), TELTANORTextBox).Text = Preset.BulkTagsValue("LocFrm" & index.ToString, "")
                DirectCast(.grpGroupBox.Controls("qtxtLocationTo" & index.ToString), TELTANORTextBox).Text = Preset.BulkTagsValue("LocTo" & index.ToString, "")
                DirectCast(.grpGroupBox.Controls("qtxtGLFundFrom" & index.ToString), TELTANORTextBox).Text = Preset.BulkTagsValue("FndFrm" & index.ToString, "")
                DirectCast(.grpGroupBox.Controls("qtxtGLFundTo" & index.ToString), TELTANORTextBox).Text = Preset.BulkTagsValue("FndTo" & index.ToString, "")
            Next
            ' There are eight rows of local, state and federal ranges, read from tags with the
            ' prefixes PL, PS and PF.
            For index As Integer = 1 To 8
                DirectCast(.grpGroupBox.Controls("qtxtLocalFrom" & index.ToString), TELTANORTextBox).Text = Preset.BulkTagsValue("PLFrm" & index.ToString, "")
                DirectCast(.grpGroupBox.Controls("qtxtLocalTo" & index.ToString), TELTANORTextBox).Text = Preset.BulkTagsValue("PLTo" & index.ToString, "")
                DirectCast(.grpGroupBox.Controls("qtxtStateFrom" & index.ToString), TELTANORTextBox).Text = Preset.BulkTagsValue("PSFrm" & index.ToString, "")
                DirectCast(.grpGroupBox.Controls("qtxtStateTo" & index.ToString), TELTANORTextBox).Text = Preset.BulkTagsValue("PSTo" & index.ToString, "")
                DirectCast(.grpGroupBox.Controls("qtxtFederalFrom" & index.ToString), TELTANORTextBox).Text = Preset.BulkTagsValue("PFFrm" & index.ToString, "")
                DirectCast(.grpGroupBox.Controls("qtxtFederalTo" & index.ToString), TELTANORTextBox).Text = Preset.BulkTagsValue("PFTo" & index.ToString, "")
            Next
        End With
    End Sub

    ''' <summary>
    ''' Reads the same five tags as RetrieveFAS131, but into the FAS130 panel. The save dispatch
    ''' below also routes FAS135 and FAS136 to SaveFAS130.
    ''' </summary>
    Private Sub RetrieveFAS130()
        With FAS130
            If Preset.GetBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001") Then
                .qtxtReportName.Text = Preset.BulkTagsValue("Title", "")
                .qtxtBegBuilding.Text = Preset.BulkTagsValue("BldFrom", "")
                .qtxtEndBuilding.Text = Preset.BulkTagsValue("BldTo", "")
                .cmbBegLocation.SelectedValue = Preset.BulkTagsValue("LocFrom", "")
                .cmbEndLocation.SelectedValue = Preset.BulkTagsValue("LocEnd", "")
            End If
        End With
    End Sub

    ''' <summary>
    ''' Uses the same tag names and control names as RetrieveFAS130, applied to the FAS131 panel.
    ''' </summary>
    Private Sub RetrieveFAS131()
        With FAS131
            If Preset.GetBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001") Then
                .qtxtReportName.Text = Preset.BulkTagsValue("Title", "")
                .qtxtBegBuilding.Text = Preset.BulkTagsValue("BldFrom", "")
                .qtxtEndBuilding.Text = Preset.BulkTagsValue("BldTo", "")
                .cmbBegLocation.SelectedValue = Preset.BulkTagsValue("LocFrom", "")
                .cmbEndLocation.SelectedValue = Preset.BulkTagsValue("LocEnd", "")
            End If
        End With
    End Sub

    ''' <summary>
    ''' Category values go into cmbBegCategory and cmbEndCategory here. RetrieveFAS125 feeds the
    ''' same CatFrom and CatEnd tags into cboCategoryFrom and cboCategoryTo instead.
    ''' </summary>
    Private Sub RetrieveFAS140()
        With FAS140
            If Preset.GetBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001") Then
                .qtxtReportName.Text = Preset.BulkTagsValue("Title", "")
                .qtxtBegYear.Text = Preset.BulkTagsValue("YearFrom", "")
                .qtxtEndYear.Text = Preset.BulkTagsValue("YearTo", "")
                .cmbBegLocation.SelectedValue = Preset.BulkTagsValue("LocFrom", "")
                .cmbEndLocation.SelectedValue = Preset.BulkTagsValue("LocEnd", "")
                .cmbBegCategory.SelectedValue = Preset.BulkTagsValue("CatFrom", "")
                .cmbEndCategory.SelectedValue = Preset.BulkTagsValue("CatEnd", "")
            End If
        End With
    End Sub

    ''' <summary>
    ''' This is the only routine that restores a single sort choice and a replacement year, from the
    ''' tags Sort and Year.
    ''' </summary>
    Private Sub RetrieveFAS150()
        With FAS150
            If Preset.GetBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001") Then
                .qtxtReportName.Text = Preset.BulkTagsValue("Title", "")
                .qcmbSort.SelectedValue = Preset.BulkTagsValue("Sort", "")
                .qtxtReplacementYear.Text = Preset.BulkTagsValue("Year", "")
                .cmbBegLocation.SelectedValue = Preset.BulkTagsValue("LocFrom", "")
                .cmbEndLocation.SelectedValue = Preset.BulkTagsValue("LocEnd", "")
                .cmbBegCategory.SelectedValue = Preset.BulkTagsValue("CatFrom", "")
                .cmbEndCategory.SelectedValue = Preset.BulkTagsValue("CatEnd", "")
            End If
        End With
    End Sub

    ''' <summary>
    ''' Reads exactly the tags RetrieveFAS140 reads, but into the FAS160 panel.
    ''' </summary>
    Private Sub RetrieveFAS160()
        With FAS160
            If Preset.GetBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001") Then
                .qtxtReportName.Text = Preset.BulkTagsValue("Title", "")
                .qtxtBegYear.Text = Preset.BulkTagsValue("YearFrom", "")
                .qtxtEndYear.Text = Preset.BulkTagsValue("YearTo", "")
                .cmbBegLocation.SelectedValue = Preset.BulkTagsValue("LocFrom", "")
                .cmbEndLocation.SelectedValue = Preset.BulkTagsValue("LocEnd", "")
                .cmbBegCategory.SelectedValue = Preset.BulkTagsValue("CatFrom", "")
                .cmbEndCategory.SelectedValue = Preset.BulkTagsValue("CatEnd", "")
            End If
        End With
    End Sub

    ''' <summary>
    ''' This routine restores no title. It fills a grid of five category combo boxes, and each
    ''' category has ten type/percent text box pairs.
    ''' </summary>
    Private Sub RetrieveFAS200()
        With FAS200
            If Preset.GetBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001") Then
                For count As Integer = 1 To 5
                    DirectCast(.grpGroupBox.Controls("cmbCategory" & count.ToString), TELTANORComboBox).SelectedValue = Preset.BulkTagsValue("Cat" & count.ToString, "")
                    For sort As Integer = 1 To 10
                        ' The row number is padded to two digits in both the control name and the
                        ' tag. For example, count 3 and sort 7 give qtxtType307 and tag Type307,
                        ' and sort 10 gives qtxtType310. A control named without the leading zero
                        ' would not be found.
                        DirectCast(.grpGroupBox.Controls("qtxtType" & count.ToString & sort.ToString.PadLeft(2, "0"c)), TELTANORTextBox).Text = Preset.BulkTagsValue("Type" & count.ToString & sort.ToString.PadLeft(2, "0"c), "")
                        DirectCast(.grpGroupBox.Controls("qtxtPct" & count.ToString & sort.ToString.PadLeft(2, "0"c)), TELTANORTextBox).Text = Preset.BulkTagsValue("Pct" & count.ToString & sort.ToString.PadLeft(2, "0"c), "")
                    Next
                Next
            End If
        End With
    End Sub

    ''' <summary>
    ''' The panels for FAS260 through FAS300 only restore the report title. Each of these routines
    ''' reads the Title tag into its own panel's qtxtReportName.
    ''' </summary>
    Private Sub RetrieveFAS260()
        With FAS260
            If Preset.GetBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001") Then
                .qtxtReportName.Text = Preset.BulkTagsValue("Title", "")
            End If
        End With
    End Sub

    Private Sub RetrieveFAS270()
        With FAS270
            If Preset.GetBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001") Then
                .qtxtReportName.Text = Preset.BulkTagsValue("Title", "")
            End If
        End With
    End Sub

    Private Sub RetrieveFAS280()
        With FAS280
            If Preset.GetBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001") Then
                .qtxtReportName.Text = Preset.BulkTagsValue("Title", "")
            End If
        End With
    End Sub

    Private Sub RetrieveFAS290()
        With FAS290
            If Preset.GetBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001") Then
                .qtxtReportName.Text = Preset.BulkTagsValue("Title", "")
            End If
        End With
    End Sub

    Private Sub RetrieveFAS300()
        With FAS300
            If Preset.GetBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001") Then
                .qtxtReportName.Text = Preset.BulkTagsValue("Title", "")
            End If
        End With
    End Sub

    ''' <summary>
    ''' The whole load is wrapped in a Try with an empty Catch. Any exception, such as a missing
    ''' control or a wrong cast, is swallowed. Fields assigned before the failure keep their new
    ''' values, and the rest are left as they were.
    ''' </summary>
    Private Sub RetrieveFAS500()
        Try
            With FAS500
                If Preset.GetBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001") Then
                    .txtAge.Text = Preset.BulkTagsValue("Age", "")
                    .txtAmt.Text = Preset.BulkTagsValue("Amt", "")
                    ' This combo box is the only SelectedValue set in this routine; every other
                    ' value goes into a text box.
                    .cboUpdate.SelectedValue = Preset.BulkTagsValue("Upd", "")
                    .txtEmail.Text = Preset.BulkTagsValue("Email", "")
                    .txtDisp.Text = Preset.BulkTagsValue("Disp", "")
                    ' The Waste boxes are looked up in grpGroupBox, while the four ten-row groups
                    ' below are looked up in GroupBox1. A name searched for in the wrong container
                    ' returns Nothing.
                    For myIndex As Integer = 1 To 5
                        DirectCast(.grpGroupBox.Controls("txtWaste" & myIndex.ToString), TELTANORTextBox).Text = Preset.BulkTagsValue("Waste" & myIndex.ToString, "")
                    Next
                    ' The four loops below cover RC1 to RC10, Resc1 to Resc10, Site1 to Site10 and
                    ' Cat1 to Cat10, each paired with the text box named with a txt prefix.
                    For myIndex As Integer = 1 To 10
                        DirectCast(.GroupBox1.Controls("txtRC" & myIndex.ToString), TELTANORTextBox).Text = Preset.BulkTagsValue("RC" & myIndex.ToString, "")
                    Next
                    For myIndex As Integer = 1 To 10
                        DirectCast(.GroupBox1.Controls("txtResc" & myIndex.ToString), TELTANORTextBox).Text = Preset.BulkTagsValue("Resc" & myIndex.ToString, "")
                    Next
                    For myIndex As Integer = 1 To 10
                        DirectCast(.GroupBox1.Controls("txtSite" & myIndex.ToString), TELTANORTextBox).Text = Preset.BulkTagsValue("Site" & myIndex.ToString, "")
                    Next
                    For myIndex As Integer = 1 To 10
                        DirectCast(.GroupBox1.Controls("txtCat" & myIndex.ToString), TELTANORTextBox).Text = Preset.BulkTagsValue("Cat" & myIndex.ToString, "")
                    Next
                End If
            End With
        Catch ex As Exception
            'dont need a message for this
        End Try
    End Sub
#End Region

    Private Sub CancelCloseF12ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelCloseF12ToolStripMenuItem.Click
        ' Close raises the form's closing events, so any FormClosing handler can still cancel the
        ' close.
        Me.Close()
    End Sub

    Private Sub SavePresetsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavePresetsToolStripMenuItem.Click
        ' _ReportSelection is compared exactly as stored here, whereas the retrieve routines
        ' upper-case it for the lookup. A selection that matches no Case, in any casing, falls
        ' through, and nothing is saved.
        Select Case _ReportSelection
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
            ' Three report selections share one save routine, so their presets are written by the
            ' same code.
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


End Class
