' Stores and restores the report-parameter presets that a user enters on frmReport's per-report
' user controls. Each SaveFASnnn method reads the current entries from one report control (FAS150,
' FAS200 and so on) and queues them on Preset as named tag/value pairs through AddBulkTagValue. It
' then finishes with a single SaveBulkTags call keyed by PresetSystem and the upper-cased
' _ReportSelection. The toolbar Retrieve button and its menu item dispatch on _ReportSelection to
' a RetrieveXXX method, which writes RetrieveData entries back into that report's controls by
' position.
Imports System.IO
Imports TELTANORSystem.GUI.Controls

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

#Region "FAI - Appropriations"

#Region "FAI004 - Appropriation Import File"

#End Region

#Region "FAI091 - Appropriations"

#End Region

#Region "FAI110 - Legal File Maintenance Files"

#End Region

#Region "FAI210 - Vendor File"

#End Region

#Region "FAI310 - Organization File"

#End Region

#Region "FAI410 - Object Code File"

#End Region

#Region "FAI510 - Fund/Account File"

#End Region

#Region "FAI610 - FAIMMS Activity File"

#End Region

#Region "FAI710 - Sub Account File"

#End Region

#Region "FAI730 - Contracting Officer File"

#End Region

#Region "FAI750 - Check Printing File"

#End Region

#End Region

#Region "FAS - Requisitions and Purchase Orders"

#Region "FAS020 - Buyer File"
#End Region

#Region "FAS030 - Sales Tax"
#End Region

#Region "FAS040 - F.O.B."
#End Region

#Region "FAS070 - Approvers"
#End Region

#Region "FAS080 - Deductive Alternates"
#End Region

#Region "FAS090 - Department Summary"
#End Region

#Region "FAS100 - Unit of Issue"
#End Region

#Region "FAS105 - Buyer Exceptions"
#End Region

#Region "FAS108 - Deliver To"
#End Region

#Region "FAS110 - Requisitions"
#End Region

#Region "FAS120 - Requisitions By Date"
#End Region

#Region "FAS125 - Electronic Requisitions"
#End Region

#Region "FAS127 - Deliver To Land/Bldg"
#End Region

#Region "FAS130 - Purchase Orders"
#End Region

#Region "FAS131 - Purchase Orders By Date"
#End Region

#Region "FAS140 - Telecom Fee Report"
#End Region

#Region "FAS150 - Blanket Purchase Order Dept Summary"
    ''' <summary>
    ''' Saves the blanket purchase order department summary parameters: the title, the sort choice,
    ''' the replacement year and two location/category ranges, each stored under a fixed tag name.
    ''' </summary>
    Public Sub SaveFAS150()
        Dim UC As ucFAS150 = FAS150
        Try
            ' ValidateChildren is called so that the Validating handlers on pending edits run
            ' before any value is read. Its Boolean result is ignored and any exception is
            ' swallowed, so the save goes ahead even when validation fails.
            Me.ValidateChildren()
        Catch ex As Exception
        End Try
        With UC
            Preset.AddBulkTagValue("Title", .qtxtReportName.Text)
            ' SelectedValue is empty when no item is selected.
            Preset.AddBulkTagValue("Sort", .qcmbSort.SelectedValue.ToString)
            Preset.AddBulkTagValue("Year", .qtxtReplacementYear.Text)
            ' These SelectedValue.ToString calls are outside any Try. If a combo's SelectedValue
            ' is Nothing, the NullReferenceException leaves this method before SaveBulkTags, and
            ' the caller must handle it.
            Preset.AddBulkTagValue("LocFrom", .cmbBegLocation.SelectedValue.ToString)
            Preset.AddBulkTagValue("LocEnd", .cmbEndLocation.SelectedValue.ToString)
            Preset.AddBulkTagValue("CatFrom", .cmbBegCategory.SelectedValue.ToString)
            Preset.AddBulkTagValue("CatEnd", .cmbEndCategory.SelectedValue.ToString)
            ' Every save method in this file passes the same "00" and "0001" arguments, so what
            ' distinguishes one report's preset from another's is PresetSystem plus the report
            ' code upper-cased here.
            Preset.SaveBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001")
        End With
    End Sub

#End Region

#Region "FAS160 - Blanket Purchase Order Change Log"
    ''' <summary>
    ''' Same pattern as SaveFAS150, but with a from/to year range in place of the sort and single
    ''' year. The year texts are stored exactly as typed, with no range or order check here.
    ''' </summary>
    Public Sub SaveFAS160()
        Dim UC As ucFAS160 = FAS160
        Try
            Me.ValidateChildren()
        Catch ex As Exception
        End Try
        With UC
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

#Region "FAS200 - Deductive Alternates Summary"
    ''' <summary>
    ''' Saves a 5 by 10 grid of type/percent pairs, plus one category combo per grid column. The
    ''' controls are found by name, so renaming any of them on ucFAS200 breaks this method.
    ''' </summary>
    Public Sub SaveFAS200()
        Dim UC As ucFAS200 = FAS200
        Dim X, Y As Integer
        Dim Type As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Dim Pct As TELTANORSystem.GUI.Controls.TELTANORTextBox
        Dim Cat As TELTANORSystem.GUI.Controls.TELTANORComboBox
        Try
            Me.ValidateChildren()
        Catch ex As Exception
        End Try
        With UC
            ' In total the loop adds 105 tags: Cat1 to Cat5, then 50 Type tags and 50 Pct tags.
            For X = 1 To 5
                ' ControlCollection's string indexer returns Nothing when no child has that name.
                ' A missing control therefore fails at the next line's member access, which is
                ' outside a Try, and not at the CType cast.
                Cat = CType(.grpGroupBox.Controls("cmbCategory" & X.ToString), TELTANORSystem.GUI.Controls.TELTANORComboBox)
                Preset.AddBulkTagValue("Cat" & X.ToString, Cat.SelectedValue.ToString)
                For Y = 1 To 10
                    ' The row number is padded to two digits and the column number is not. X=3,
                    ' Y=7 gives qtxtType307, and X=5, Y=10 gives qtxtType510, so every name is six
                    ' characters after the prefix and no two names collide.
                    Type = CType(.grpGroupBox.Controls("qtxtType" & X.ToString & Y.ToString.PadLeft(2, "0")), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                    ' The tag name uses the same X plus padded-Y suffix as the control name, so
                    ' the text of qtxtPct307 is stored under Pct307.
                    Preset.AddBulkTagValue("Type" & X.ToString & Y.ToString.PadLeft(2, "0"), Type.Text)
                    Pct = CType(.grpGroupBox.Controls("qtxtPct" & X.ToString & Y.ToString.PadLeft(2, "0")), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                    Preset.AddBulkTagValue("Pct" & X.ToString & Y.ToString.PadLeft(2, "0"), Pct.Text)
                Next
            Next
            Preset.SaveBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001")
        End With
    End Sub

#End Region

#Region "FAS260 - Item Usage"
    ''' <summary>
    ''' Saves only the report title. SaveFAS270, SaveFAS280, SaveFAS290 and SaveFAS300 follow the
    ''' same pattern, each storing a single Title tag under its own report code.
    ''' </summary>
    Public Sub SaveFAS260()
        Dim UC As ucFAS260 = FAS260
        Try
            Me.ValidateChildren()
        Catch ex As Exception
        End Try
        With UC
            Preset.AddBulkTagValue("Title", .qtxtReportName.Text)
            Preset.SaveBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001")
        End With
    End Sub

#End Region

#Region "FAS270 - Master Item File Maintenance"
    Public Sub SaveFAS270()
        Dim UC As ucFAS270 = FAS270
        Try
            Me.ValidateChildren()
        Catch ex As Exception
        End Try
        With UC
            Preset.AddBulkTagValue("Title", .qtxtReportName.Text)
            Preset.SaveBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001")
        End With
    End Sub

#End Region

#Region "FAS280 - Master Item List By Facility"
    Public Sub SaveFAS280()
        Dim UC As ucFAS280 = FAS280
        Try
            Me.ValidateChildren()
        Catch ex As Exception
        End Try
        With UC
            Preset.AddBulkTagValue("Title", .qtxtReportName.Text)
            Preset.SaveBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001")
        End With
    End Sub

#End Region

#Region "FAS290 - Item by Vendor"
    Public Sub SaveFAS290()
        Dim UC As ucFAS290 = FAS290
        Try
            Me.ValidateChildren()
        Catch ex As Exception
        End Try
        With UC
            Preset.AddBulkTagValue("Title", .qtxtReportName.Text)
            Preset.SaveBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001")
        End With
    End Sub

#End Region

#Region "FAS300 - Master Item Pricing"
    Public Sub SaveFAS300()
        Dim UC As ucFAS300 = FAS300
        Try
            Me.ValidateChildren()
        Catch ex As Exception
        End Try
        With UC
            Preset.AddBulkTagValue("Title", .qtxtReportName.Text)
            Preset.SaveBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001")
        End With
    End Sub

#End Region

#Region "FAS500 - Stock Inventory Control"
    ''' <summary>
    ''' Unlike every other save method here, this one does not call ValidateChildren first. It
    ''' queues 50 tags: five single fields, Waste1 to Waste5, and ten each of RC, Resc, Site and
    ''' Cat.
    ''' </summary>
    Public Sub SaveFAS500()
        ' Unlike the other save methods, everything here is inside one Try: a missing control or
        ' an empty cboUpdate stops the method, the error is shown in the status strip, and
        ' SaveBulkTags is then not called.
        Try
            Dim UC As ucFAS500 = FAS500
            With UC
                Preset.AddBulkTagValue("Age", .txtAge.Text)
                Preset.AddBulkTagValue("Amt", .txtAmt.Text)
                ' Upd is the only value taken from a combo's SelectedValue. The other single
                ' fields come from plain text.
                Preset.AddBulkTagValue("Upd", .cboUpdate.SelectedValue.ToString)
                Preset.AddBulkTagValue("Email", .txtEmail.Text)
                Preset.AddBulkTagValue("Disp", .txtDisp.Text)

                Dim Waste As TELTANORSystem.GUI.Controls.TELTANORTextBox
                For i As Integer = 1 To 5
                    ' The waste boxes are looked up in grpGroupBox, while the four ten-row lists
                    ' below are looked up in GroupBox1. A control moved between the two group
                    ' boxes will not be found.
                    Waste = CType(.grpGroupBox.Controls("txtWaste" & i.ToString), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                    Preset.AddBulkTagValue("Waste" & i.ToString, Waste.Text)
                Next


                Dim Resp As TELTANORSystem.GUI.Controls.TELTANORTextBox
                For i As Integer = 1 To 10
                    ' These names are not zero-padded, unlike SaveFAS200: the lookups run from
                    ' txtRC1 to txtRC10, and the tags are stored as RC1 to RC10.
                    Resp = CType(.GroupBox1.Controls("txtRC" & i.ToString), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                    Preset.AddBulkTagValue("RC" & i.ToString, Resp.Text)
                Next

                Dim Resc As TELTANORSystem.GUI.Controls.TELTANORTextBox
                For i As Integer = 1 To 10
                    Resc = CType(.GroupBox1.Controls("txtResc" & i.ToString), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                    Preset.AddBulkTagValue("Resc" & i.ToString, Resc.Text)
                Next


                Dim Site As TELTANORSystem.GUI.Controls.TELTANORTextBox
                For i As Integer = 1 To 10
                    Site = CType(.GroupBox1.Controls("txtSite" & i.ToString), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                    Preset.AddBulkTagValue("Site" & i.ToString, Site.Text)
                Next

                Dim Cat As TELTANORSystem.GUI.Controls.TELTANORTextBox
                For i As Integer = 1 To 10
                    ' The Cat1 to Cat10 tag names reuse names that SaveFAS200 also uses. They do
                    ' not clash, because SaveBulkTags is keyed by the report code.
                    Cat = CType(.GroupBox1.Controls("txtCat" & i.ToString), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                    Preset.AddBulkTagValue("Cat" & i.ToString, Cat.Text)
                Next

                Preset.SaveBulkTags(PresetSystem, _ReportSelection.ToUpper, "00", "0001")
            End With
        Catch ex As Exception
            DisplayMsg(ex.Message)
        End Try
    End Sub

#End Region

#End Region

    ''' <summary>
    ''' Handles both the toolbar button and the menu item, so the two entry points behave
    ''' identically. A report code with no matching Case does nothing, and the form is not brought
    ''' to the front.
    ''' </summary>
    Private Sub tlStrpBttnRetrieve_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlStrpBttnRetrieve.Click, RetrievePresetsToolStripMenuItem.Click
        Select Case _ReportSelection
            Case Is = "FAI004"
                RetrieveFAI004()
                Me.BringToFront()

            ' The concatenation is a constant and evaluates to "FAI091", so this Case matches
            ' exactly as a single literal would.
            Case Is = "FAI" & "091"
                RetrieveFAI091()
                Me.BringToFront()

            Case Is = "FAI" & "110"
                RetrieveFAI110()
                Me.BringToFront()

            Case Is = "FAI" & "210"
                RetrieveFAI210()
                Me.BringToFront()

            Case Is = "FAI" & "310"
                RetrieveFAI310()
                Me.BringToFront()

            Case Is = "FAI" & "410"
                RetrieveFAI410()
                Me.BringToFront()

            Case Is = "FAI" & "510"
                RetrieveFAI510()
                Me.BringToFront()

            Case Is = "FAI" & "610"
                RetrieveFAI610()
                Me.BringToFront()

            Case Is = "FAI" & "710"
                RetrieveFAI710()
                Me.BringToFront()

            Case Is = "FAI" & "730"
                RetrieveFAI730()
                Me.BringToFront()

            Case Is = "FAI" & "750"
                RetrieveFAI750()
                Me.BringToFront()

            Case Is = "FAS" & "020"
                RetrieveFAS020()
                Me.BringToFront()

            Case Is = "FAS" & "030"
                RetrieveFAS030()
                Me.BringToFront()

            Case Is = "FAS" & "040"
                RetrieveFAS040()
                Me.BringToFront()

            Case Is = "FAS" & "070"
                RetrieveFAS070()
                Me.BringToFront()

            Case Is = "FAS" & "080"
                RetrieveFAS080()
                Me.BringToFront()

            Case Is = "FAS" & "090"
                RetrieveFAS090()
                Me.BringToFront()

            Case Is = "FAS" & "100"
                RetrieveFAS100()
                Me.BringToFront()

            Case Is = "FAS" & "105"
                RetrieveFAS105()
                Me.BringToFront()

            Case Is = "FAS" & "108"
                RetrieveFAS108()
                Me.BringToFront()

            Case Is = "FAS" & "110"
                RetrieveFAS110()
                Me.BringToFront()

            Case Is = "FAS" & "120"
                RetrieveFAS120()
                Me.BringToFront()

            Case Is = "FAS" & "125"
                RetrieveFAS125()
                Me.BringToFront()

            Case Is = "FAS" & "127"
                RetrieveFAS127()
                Me.BringToFront()

            ' Report codes FAS130, FAS135 and FAS136 all share RetrieveFAS130, so they restore
            ' into the same controls.
            Case Is = "FAS" & "130", "FAS" & "135", "FAS" & "136"
                RetrieveFAS130()
                Me.BringToFront()

            Case Is = "FAS" & "131"
                RetrieveFAS131()
                Me.BringToFront()

            Case Is = "FAS" & "140"
                RetrieveFAS140()
                Me.BringToFront()

            Case Is = "FAS" & "150"
                RetrieveFAS150()
                Me.BringToFront()

            Case Is = "FAS" & "160"
                RetrieveFAS160()
                Me.BringToFront()

            Case Is = "FAS" & "200"
                RetrieveFAS200()
                Me.BringToFront()

            Case Is = "FAS" & "260"
                RetrieveFAS260()
                Me.BringToFront()

            Case Is = "FAS" & "270"
                RetrieveFAS270()
                Me.BringToFront()

            Case Is = "FAS" & "280"
                RetrieveFAS280()
                Me.BringToFront()

            Case Is = "FAS" & "290"
                RetrieveFAS290()
                Me.BringToFront()

            Case Is = "FAS" & "300"
                RetrieveFAS300()
                Me.BringToFront()

            Case Is = "FAS" & "500"
                RetrieveFAS500()
                ' BringToFront runs after each retrieve so the report form is on top once its
                ' controls have been filled.
                Me.BringToFront()
        End Select
    End Sub
#Region "Retrieve Saved Presets"
    ''' <summary>
    ''' Restores only the mode combo, by setting its Text from the first retrieved entry, index 0.
    ''' </summary>
    Private Sub RetrieveFAI004()
        With FAI004
            ' Setting Text rather than SelectedValue puts the stored string in the combo's text,
            ' whether or not it matches a list item.
            CType(.qcboMode, ComboBox).Text = RetrieveData(0)
        End With
    End Sub
    ''' <summary>
    ''' Values are mapped by position. Index 0 goes to the report name, indexes 1 to 10 go to
    ''' qtxtSet01 to qtxtSet10 in order, and index 11 goes to the update-mode combo. Changing this
    ''' order shifts every later value into the wrong control.
    ''' </summary>
    Private Sub RetrieveFAI091()
        With FAI091
            CType(.qtxtReportName, TextBox).Text = RetrieveData(0)
            CType(.qtxtSet01, TextBox).Text = RetrieveData(1)
            CType(.qtxtSet02, TextBox).Text = RetrieveData(2)
            CType(.qtxtSet03, TextBox).Text = RetrieveData(3)
            CType(.qtxtSet04, TextBox).Text = RetrieveData(4)
            CType(.qtxtSet05, TextBox).Text = RetrieveData(5)
            CType(.qtxtSet06, TextBox).Text = RetrieveData(6)
            CType(.qtxtSet07, TextBox).Text = RetrieveData(7)
            CType(.qtxtSet08, TextBox).Text = RetrieveData(8)
            CType(.qtxtSet09, TextBox).Text = RetrieveData(9)
            CType(.qtxtSet10, TextBox).Text = RetrieveData(10)
            CType(.qcboUpMode, ComboBox).Text = RetrieveData(11)
        End With
    End Sub
#End Region

End Class
