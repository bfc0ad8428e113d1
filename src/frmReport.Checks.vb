' Validates the parameter panels of report selections and handles the server's replies once a
' report job is sent. Each Check function reads one report's user control and shows the reason for
' a failed rule through DisplayMsg. Where it chains rules with ElseIf, it stops at the first
' failure. It then moves focus to the offending control and returns False. Most From/To pairs go
' through CheckGenericRange. ProcessReport and HandleTimeout are handlers for
' EntryPoint._SCBJobMenu's NotifyProcessCommand and NotifyServerTimeout events, and both reset
' _IsSearching and _IsProcessing. Server text is cut into fixed-width records, formatted by
' getJobScriptLine and appended to holdJobScript, with intJobScriptEntries counting the lines kept
' so far.
Option Strict Off
Option Explicit On

Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form


#Region "UserControl Validations"

    ''' <summary>
    ''' Checks the three combo boxes in a fixed order and reports only the first blank one, because
    ''' the ElseIf chain stops there. Each Focus call sits in an empty Try block, so a focus failure
    ''' cannot stop the method from returning False.
    ''' </summary>
    Private Function CheckFAI410() As Boolean
        Dim bRet As Boolean = True
        With FAI410
            If .qcboInvSet.Text = "" Then
                bRet = False
                DisplayMsg("You must select an Inventory Set.")
                Try
                    .qcboInvSet.Focus()
                Catch ex As Exception
                End Try
            ElseIf .qcboDispCode.Text = "" Then
                bRet = False
                DisplayMsg("You must select a Disposition Code.")
                Try
                    .qcboDispCode.Focus()
                Catch ex As Exception
                End Try
            ElseIf .qcboUpMode.Text = "" Then
                bRet = False
                DisplayMsg("You must select an Update Mode.")
                Try
                    .qcboUpMode.Focus()
                Catch ex As Exception
                End Try
            End If
        End With
        Return bRet
    End Function

    ''' <summary>
    ''' Follows the CheckFAI410 pattern without the Disposition Code. Inventory Set is checked
    ''' before Update Mode, so when both are blank only the Inventory Set message appears.
    ''' </summary>
    Private Function CheckFAI510() As Boolean
        Dim bRet As Boolean = True
        With FAI510
            If .qcboInvSet.Text = "" Then
                bRet = False
                DisplayMsg("You must select an Inventory Set.")
                Try
                    .qcboInvSet.Focus()
                Catch ex As Exception
                End Try
            ElseIf .qcboUpMode.Text = "" Then
                bRet = False
                DisplayMsg("You must select an Update Mode.")
                Try
                    .qcboUpMode.Focus()
                Catch ex As Exception
                End Try
            End If
        End With
        Return bRet
    End Function

    ''' <summary>
    ''' Requires only an Update Mode; returns False and focuses that combo when its text is empty.
    ''' </summary>
    Private Function CheckFAI610() As Boolean
        Dim bRet As Boolean = True
        With FAI610
            If .qcboUpMode.Text = "" Then
                bRet = False
                DisplayMsg("You must select an Update Mode.")
                Try
                    .qcboUpMode.Focus()
                Catch ex As Exception
                End Try
            End If
        End With
        Return bRet
    End Function

    ''' <summary>
    ''' The With block holds no checks, so this function and the other empty Check functions below
    ''' always return True whatever the control holds.
    ''' </summary>
    Private Function CheckFAI710() As Boolean
        Dim bRet As Boolean = True
        With FAI710
        End With
        Return bRet
    End Function

    Private Function CheckFAI730() As Boolean
        Dim bRet As Boolean = True
        With FAI730
        End With
        Return bRet
    End Function

    Private Function CheckFAI750() As Boolean
        Dim bRet As Boolean = True
        With FAI750
        End With
        Return bRet
    End Function

    Private Function CheckFAS020() As Boolean
        Dim bRet As Boolean = True
        With FAS020
        End With
        Return bRet
    End Function

    Private Function CheckFAS030() As Boolean
        Dim bRet As Boolean = True
        With FAS030
        End With
        Return bRet
    End Function

    ''' <summary>
    ''' The result rests on the category range alone; CheckGenericRange shows the message and sets
    ''' focus, so only its result is kept here.
    ''' </summary>
    Private Function CheckFAS040() As Boolean
        Dim bRet As Boolean = True
        With FAS040
            If Not CheckGenericRange(.cmbBegCategory, .cmbEndCategory) Then
                bRet = False
            End If
        End With
        Return bRet
    End Function

    ''' <summary>
    ''' The account ranges in UcAccountSelection1 are validated only after the date range passes, so
    ''' at most one problem is reported per call.
    ''' </summary>
    Private Function CheckFAS070() As Boolean
        Dim bRet As Boolean = True
        With FAS070
            If Not CheckGenericRange(.qdatFrom, .qdatTo) Then
                bRet = False
            Else
                If Not .UcAccountSelection1.ValidateRanges Then
                    bRet = False
                End If
            End If
        End With
        Return bRet
    End Function

    ''' <summary>
    ''' The category range is checked before the location range, so a bad category hides any
    ''' location problem until it is corrected.
    ''' </summary>
    Private Function CheckFAS080() As Boolean
        Dim bRet As Boolean = True
        With FAS080
            If Not CheckGenericRange(.cmbBegCategory, .cmbEndCategory) Then
                bRet = False
            ElseIf Not CheckGenericRange(.cmbBegLocation, .cmbEndLocation) Then
                bRet = False
            End If
        End With
        Return bRet
    End Function

    Private Function CheckFAS090() As Boolean
        Dim bRet As Boolean = True
        With FAS090
            If Not CheckGenericRange(.cmbBegCategory, .cmbEndCategory) Then
                bRet = False
            ElseIf Not CheckGenericRange(.qdtpDateFrom, .qdtpDateTo) Then
                bRet = False
            End If
        End With
        Return bRet
    End Function

    ''' <summary>
    ''' ValidateChildren runs first so the child controls' Validating events fire before the ranges
    ''' are read; any exception it raises is ignored and the checks still run. The three ranges are
    ''' then tested in the order location, category, date, and only the first failure is reported.
    ''' </summary>
    Private Function CheckFAS100() As Boolean
        Dim bRet As Boolean = True
        With FAS100
            Try
                Me.ValidateChildren()
            Catch ex As Exception
            End Try
            If Not CheckGenericRange(.cmbBegLocation, .cmbEndLocation) Then
                bRet = False
            ElseIf Not CheckGenericRange(.cboCategoryFrom, .cboCategoryTo) Then
                bRet = False
            ElseIf Not CheckGenericRange(.qdtpDateFrom, .qdtpDateTo) Then
                bRet = False
            End If
        End With
        Return bRet
    End Function

    ''' <summary>
    ''' Same sequence as CheckFAS100 on the FAS105 control: children validated, then location,
    ''' category and date ranges, first failure wins.
    ''' </summary>
    Private Function CheckFAS105() As Boolean
        Dim bRet As Boolean = True
        With FAS105
            Try
                Me.ValidateChildren()
            Catch ex As Exception
            End Try
            If Not CheckGenericRange(.cmbBegLocation, .cmbEndLocation) Then
                bRet = False
            ElseIf Not CheckGenericRange(.cboCategoryFrom, .cboCategoryTo) Then
                bRet = False
            ElseIf Not CheckGenericRange(.qdtpDateFrom, .qdtpDateTo) Then
                bRet = False
            End If
        End With
        Return bRet
    End Function

    Private Function CheckFAS108() As Boolean
        Dim bRet As Boolean = True
        With FAS108
            Try
                Me.ValidateChildren()
            Catch ex As Exception
            End Try
            If Not CheckGenericRange(.cmbBegLocation, .cmbEndLocation) Then
                bRet = False
            ElseIf Not CheckGenericRange(.cboCategoryFrom, .cboCategoryTo) Then
                bRet = False
            ElseIf Not CheckGenericRange(.qdtpDateFrom, .qdtpDateTo) Then
                bRet = False
            End If
        End With
        Return bRet
    End Function

    ''' <summary>
    ''' The project range uses text boxes, so CheckGenericRange applies its empty-pair rule and a
    ''' plain string comparison. With booIsnumeric left False no zero padding happens, so From '9'
    ''' against To '10' counts as greater and fails.
    ''' </summary>
    Private Function CheckFAS110() As Boolean
        Dim bRet As Boolean = True
        With FAS110
            Try
                Me.ValidateChildren()
            Catch ex As Exception
            End Try
            If Not CheckGenericRange(.qtxtBegProject, .qtxtEndProject) Then
                bRet = False
            ElseIf Not CheckGenericRange(.cmbBegLocation, .cmbEndLocation) Then
                bRet = False
            ElseIf Not CheckGenericRange(.qdtpDateFrom, .qdtpDateTo) Then
                bRet = False
            End If
        End With
        Return bRet
    End Function

    ''' <summary>
    ''' Period End is mandatory here. It is tested with modGlobal.isZeroDate only after both ranges
    ''' pass. Unlike the Focus calls in CheckFAI410, this one is not wrapped in Try.
    ''' </summary>
    Private Function CheckFAS120() As Boolean
        Dim bRet As Boolean = True
        With FAS120
            Try
                Me.ValidateChildren()
            Catch ex As Exception
            End Try
            If Not CheckGenericRange(.cmbBegLocation, .cmbEndLocation) Then
                bRet = False
            ElseIf Not CheckGenericRange(.cboCategoryFrom, .cboCategoryTo) Then
                bRet = False
            ElseIf modGlobal.isZeroDate(.qdtpPeriodEnd.DateOnScreen) Then
                DisplayMsg("Period End Date is required.")
                .qdtpPeriodEnd.Focus()
                bRet = False
            End If
        End With
        Return bRet
    End Function

    Private Function CheckFAS125() As Boolean
        Dim bRet As Boolean = True
        With FAS125
            Try
                Me.ValidateChildren()
            Catch ex As Exception
            End Try
            If Not CheckGenericRange(.cmbBegLocation, .cmbEndLocation) Then
                bRet = False
            ElseIf Not CheckGenericRange(.cboCategoryFrom, .cboCategoryTo) Then
                bRet = False
            End If
        End With
        Return bRet
    End Function

    ''' <summary>
    ''' Tests Period End against TELTANORDateTimePicker2.ZERO_DATE directly rather than through
    ''' modGlobal.isZeroDate; this report has no range checks.
    ''' </summary>
    Private Function CheckFAS127() As Boolean
        Dim bRet As Boolean = True
        With FAS127
            If .qdtpPeriodEnd.DateOnScreen = TELTANORDateTimePicker2.ZERO_DATE Then
                DisplayMsg("Period End Date is required.")
                .qdtpPeriodEnd.Focus()
                bRet = False
            End If
        End With
        Return bRet
    End Function

    ''' <summary>
    ''' Only the location range is checked, after ValidateChildren has run.
    ''' </summary>
    Private Function CheckFAS130() As Boolean
        Dim bRet As Boolean = True
        With FAS130
            Try
                Me.ValidateChildren()
            Catch ex As Exception
            End Try
            If Not CheckGenericRange(.cmbBegLocation, .cmbEndLocation) Then
                bRet = False
            End If
        End With
        Return bRet
    End Function

    Private Function CheckFAS131() As Boolean
        Dim bRet As Boolean = True
        With FAS131
            Try
                Me.ValidateChildren()
            Catch ex As Exception
            End Try
            If Not CheckGenericRange(.cmbBegLocation, .cmbEndLocation) Then
                bRet = False
            End If
        End With
        Return bRet
    End Function

    Private Function CheckFAS140() As Boolean
        Dim bRet As Boolean = True
        With FAS140
            If Not CheckGenericRange(.cmbBegCategory, .cmbEndCategory) Then
                bRet = False
            ElseIf Not CheckGenericRange(.cmbBegLocation, .cmbEndLocation) Then
                bRet = False
            ' The year order is checked only when both year boxes hold text, so leaving either
            ' blank passes. modGlobal.getFullYear converts each entry before the two results are
            ' compared.
            ElseIf .qtxtBegYear.Text IsNot Nothing AndAlso .qtxtBegYear.Text.Length > 0 AndAlso .qtxtEndYear.Text IsNot Nothing AndAlso .qtxtEndYear.Text.Length > 0 AndAlso modGlobal.getFullYear(.qtxtBegYear.Text) > modGlobal.getFullYear(.qtxtEndYear.Text) Then
                DisplayMsg("Beginning Year may not be greater than Ending Year.")
                .qtxtBegYear.Focus()
                bRet = False
            End If
        End With
        Return bRet
    End Function

    Private Function CheckFAS150() As Boolean
        Dim bRet As Boolean = True
        With FAS150
            If Not CheckGenericRange(.cmbBegCategory, .cmbEndCategory) Then
                bRet = False
            ElseIf Not CheckGenericRange(.cmbBegLocation, .cmbEndLocation) Then
                bRet = False
            End If
        End With
        Return bRet
    End Function

    Private Function CheckFAS160() As Boolean
        Dim bRet As Boolean = True
        With FAS160
            If Not CheckGenericRange(.cmbBegCategory, .cmbEndCategory) Then
                bRet = False
            ElseIf Not CheckGenericRange(.cmbBegLocation, .cmbEndLocation) Then
                bRet = False
            ' Same year rule as CheckFAS140.
            ElseIf .qtxtBegYear.Text IsNot Nothing AndAlso .qtxtBegYear.Text.Length > 0 AndAlso .qtxtEndYear.Text IsNot Nothing AndAlso .qtxtEndYear.Text.Length > 0 AndAlso modGlobal.getFullYear(.qtxtBegYear.Text) > modGlobal.getFullYear(.qtxtEndYear.Text) Then
                DisplayMsg("Beginning Year may not be greater than Ending Year.")
                .qtxtBegYear.Focus()
                bRet = False
            End If
        End With
        Return bRet
    End Function

    Private Function CheckFAS200() As Boolean
        Dim bRet As Boolean = True
        With FAS200
        End With
        Return bRet
    End Function

    Private Function CheckFAS260() As Boolean
        Dim bRet As Boolean = True
        With FAS260
        End With
        Return bRet
    End Function

    Private Function CheckFAS270() As Boolean
        Dim bRet As Boolean = True
        With FAS270
        End With
        Return bRet
    End Function

    Private Function CheckFAS280() As Boolean
        Dim bRet As Boolean = True
        With FAS280
        End With
        Return bRet
    End Function

    Private Function CheckFAS290() As Boolean
        Dim bRet As Boolean = True
        With FAS290
        End With
        Return bRet
    End Function

    Private Function CheckFAS300() As Boolean
        Dim bRet As Boolean = True
        With FAS300
        End With
        Return bRet
    End Function

    ''' <summary>
    ''' Uses separate If blocks, not ElseIf, so every blank field gets its own message and focus
    ''' ends on the last blank field checked. Trim makes a field of only spaces count as blank.
    ''' Example: with Age and Disposition both blank, two messages appear and focus is left on
    ''' txtDisp.
    ''' </summary>
    Private Function CheckFAS500() As Boolean
        Dim bRet As Boolean = True
        With FAS500
            If .txtAge.Text.Trim = "" Then
                DisplayMsg("The Fixed Asset Age is required.")
                .txtAge.Focus()
                bRet = False
            End If
            If .txtAmt.Text.Trim = "" Then
                DisplayMsg("The Fixed Assets Amount Cutoff is required.")
                .txtAmt.Focus()
                bRet = False
            End If
            If .txtDisp.Text.Trim = "" Then
                DisplayMsg("The Disposition is required.")
                .txtDisp.Focus()
                bRet = False
            End If
        End With
        Return bRet
    End Function
#End Region

    ''' <summary>
    ''' Dispatches on the type of FromControl: text boxes, TELTANORDateTimePicker2 pickers and
    ''' TELTANORComboBox combos each have their own rules, and ToControl is cast to the same type.
    ''' An empty pair passes. A single empty side fails with focus on that side, and From greater
    ''' than To fails with focus on From. Any exception, such as a cast failure when the two
    ''' controls differ in type, is caught below and the method returns True. A control of any other
    ''' type is not checked.
    ''' </summary>
    Private Function CheckGenericRange(ByVal FromControl As Control, ByVal ToControl As Control, Optional ByVal booIsnumeric As Boolean = False) As Boolean
        Try
            If TypeOf FromControl Is TELTANORTextBox Then
                If FromControl.Text Is Nothing OrElse FromControl.Text.Length = 0 Then
                    If ToControl.Text IsNot Nothing AndAlso ToControl.Text.Length > 0 Then
                        DisplayMsg("From is required when To is entered")
                        FromControl.Focus()
                        Return False
                    End If
                ElseIf ToControl.Text Is Nothing OrElse ToControl.Text.Length = 0 Then
                    DisplayMsg("To is required when From is entered")
                    ToControl.Focus()
                    Return False
                Else
                    If booIsnumeric Then
                        Dim txtFrom As TELTANORTextBox = CType(FromControl, TELTANORTextBox)
                        Dim txtTo As TELTANORTextBox = CType(ToControl, TELTANORTextBox)
                        ' With booIsnumeric, both texts are left-padded with zeros to the From
                        ' box's MaxLength and written back into the controls, so the string
                        ' comparison below orders numbers correctly. Example: with MaxLength 4,
                        ' From '7' and To '12' become '0007' and '0012'; unpadded, '7' > '12'
                        ' would fail.
                        txtFrom.Text = txtFrom.Text.PadLeft(txtFrom.MaxLength, "0"c)
                        txtTo.Text = txtTo.Text.PadLeft(txtFrom.MaxLength, "0"c)
                    End If
                    If FromControl.Text > ToControl.Text Then
                        DisplayMsg("From may not be greater than To")
                        FromControl.Focus()
                        Return False
                    End If
                End If
            End If

            If TypeOf FromControl Is TELTANORDateTimePicker2 Then
                Dim dtpFrom As TELTANORDateTimePicker2 = CType(FromControl, TELTANORDateTimePicker2)
                Dim dtpTo As TELTANORDateTimePicker2 = CType(ToControl, TELTANORDateTimePicker2)
                ' ZERO_DATE marks a picker with no date, so a blank From or To is caught before
                ' the two dates are compared.
                If dtpFrom.DateOnScreen = TELTANORDateTimePicker2.ZERO_DATE Then
                    If dtpTo.DateOnScreen <> TELTANORDateTimePicker2.ZERO_DATE Then
                        DisplayMsg("From date is required when To date is entered")
                        FromControl.Focus()
                        Return False
                    End If
                ElseIf dtpTo.DateOnScreen = TELTANORDateTimePicker2.ZERO_DATE Then
                    DisplayMsg("To date is required when From date is entered")
                    ToControl.Focus()
                    Return False
                ElseIf dtpFrom.DateOnScreen > dtpTo.DateOnScreen Then
                    DisplayMsg("From date may not be greater than To date")
                    FromControl.Focus()
                    Return False
                End If
            End If

            If TypeOf FromControl Is TELTANORComboBox Then
                Dim cboFrom As TELTANORComboBox = CType(FromControl, TELTANORComboBox)
                Dim cboTo As TELTANORComboBox = CType(ToControl, TELTANORComboBox)
                Dim strFrom As String
                Dim strTo As String
                ' The branch is chosen by the From control's Name, so renaming cboCategoryFrom or
                ' cmbBegLocation on any report control changes which rule applies.
                Select Case cboFrom.Name
                    Case "cboCategoryFrom"
                        If cboFrom.SelectedValue Is Nothing OrElse cboFrom.SelectedValue.ToString.Length = 0 Then
                            strFrom = ""
                        Else
                            strFrom = cboFrom.SelectedValue.ToString
                        End If
                        If cboTo.SelectedValue Is Nothing OrElse cboTo.SelectedValue.ToString.Length = 0 Then
                            strTo = ""
                        Else
                            strTo = cboTo.SelectedValue.ToString
                        End If
                        ' A blank category end is widened to '00' or '99', so the required-pair
                        ' messages below never fire for categories. Example: From blank and To
                        ' '05' become '00' to '05', which passes.
                        If strFrom = "" Then
                            strFrom = "00"
                        End If
                        If strTo = "" Then
                            strTo = "99"
                        End If
                    Case "cmbBegLocation"
                        If cboFrom.SelectedValue Is Nothing OrElse cboFrom.SelectedValue.ToString.Length = 0 Then
                            strFrom = ""
                        Else
                            strFrom = cboFrom.SelectedValue.ToString
                        End If
                        If cboTo.SelectedValue Is Nothing OrElse cboTo.SelectedValue.ToString.Length = 0 Then
                            strTo = ""
                        Else
                            strTo = cboTo.SelectedValue.ToString
                        End If
                        ' Locations use four-character bounds. Example: From '0120' with To blank
                        ' compares '0120' against '9999' and passes.
                        If strFrom = "" Then
                            strFrom = "0000"
                        End If
                        If strTo = "" Then
                            strTo = "9999"
                        End If
                    ' Other combos keep blanks as empty strings, so the required-pair rule below
                    ' applies to them.
                    Case Else
                        If cboFrom.SelectedValue Is Nothing OrElse cboFrom.SelectedValue.ToString.Length = 0 Then
                            strFrom = ""
                        Else
                            strFrom = cboFrom.SelectedValue.ToString
                        End If
                        If cboTo.SelectedValue Is Nothing OrElse cboTo.SelectedValue.ToString.Length = 0 Then
                            strTo = ""
                        Else
                            strTo = cboTo.SelectedValue.ToString
                        End If
                End Select

                If strFrom = "" Then
                    If strTo <> "" Then
                        DisplayMsg("From is required when To is entered")
                        FromControl.Focus()
                        Return False
                    End If
                ElseIf strTo = "" Then
                    DisplayMsg("To is required when From is entered")
                    ToControl.Focus()
                    Return False
                End If
                ' Values are compared as strings, so '5' against '10' counts as greater and fails
                ' unless the values share a width. Two empty values pass, because '' is not
                ' greater than ''.
                If strFrom > strTo Then
                    DisplayMsg("From value may not be greater than To value")
                    FromControl.Focus()
                    Return False
                End If
            End If
        Catch ex As Exception
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Runs when the server times out. It detaches both job-menu handlers so a later reply is not
    ''' processed here, then clears both busy flags. Each RemoveHandler has its own Try, so a
    ''' failure on the first still lets the second run and the flags still reset.
    ''' </summary>
    Private Sub HandleTimeout(ByVal sender As Object)
        Try
            RemoveHandler EntryPoint._SCBJobMenu.NotifyProcessCommand, AddressOf ProcessReport
        Catch
        End Try

        Try
            RemoveHandler EntryPoint._SCBJobMenu.NotifyServerTimeout, AddressOf HandleTimeout
        Catch
        End Try
        _IsSearching = False
        _IsProcessing = False
    End Sub

    ''' <summary>
    ''' Handles each NotifyProcessCommand message. Both handlers are detached only when strInfo
    ''' trims to 'Done'. The header fields strCmd, strOption and strStatus then pick the action, and
    ''' afterwards each message's text is split into job script lines.
    ''' </summary>
    Protected Friend Sub ProcessReport(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)

        If Trim(strInfo) = "Done" Then
            Try
                RemoveHandler EntryPoint._SCBJobMenu.NotifyProcessCommand, AddressOf ProcessReport
            Catch
            End Try

            Try
                RemoveHandler EntryPoint._SCBJobMenu.NotifyServerTimeout, AddressOf HandleTimeout
            Catch
            End Try
        End If
        ' _IsSearching is cleared on every message, while _IsProcessing is cleared only on the
        ' paths below that end a request.
        _IsSearching = False

        Select Case MH.strCmd
            Case "01"
                Select Case MH.strOption
                    Case "01"
                        Select Case MH.strStatus
                            Case "00", "01"
                            Case "02", "03"
                                ' For command 01/01, status '02' or '03' clears the flag, and then
                                ' the End statement terminates the whole application at once.
                                ' Nothing after it runs, including the script capture.
                                _IsProcessing = False
                                End
                            Case Else
                        End Select
                    Case Else
                End Select
            Case "03"
                Select Case MH.strOption
                    Case "00"
                        ' The first ten characters of strInfo carry the job identifier, and the
                        ' launch is treated as failed when the first four are blank. On either
                        ' path booServerResponse is set to True.
                        If BlankStringValue(Strings.Left(strInfo, 4)) Then
                            MsgBox("Error launching Job!", MsgBoxStyle.Critical, "Launch Job")
                            _IsProcessing = False
                            EntryPoint.booServerResponse = True
                        Else
                            MsgBox("Job launched: " & Strings.Left(strInfo, 10), MsgBoxStyle.Information, "Launch Job")
                            ' A successful launch is recorded with the current _ReportSelection,
                            ' and the recent-jobs menu item is enabled and retitled.
                            frmRecentJobs.RecordJob(Strings.Left(strInfo, 10), _ReportSelection)
                            tsmRecentJobs.Enabled = True
                            tsmRecentJobs.Text = "Recently Submitted Jobs"
                            DisplayMsg("Last Job " & Strings.Left(strInfo, 10))
                            _IsProcessing = False
                            EntryPoint.booServerResponse = True
                        End If
                    Case "01"
                    Case Else
                End Select
            Case Else
        End Select

        Dim s1 As String
        ' The sender must be a TELTANORSocketProxy, or the cast throws. ServerDataType decides
        ' between 72- and 128-character records.
        If CType(sender, TELTANORSocketProxy).ServerDataType = "MPE" Then
            ' MPE replies are cut into 72-character records. dblNumRecords comes from a
            ' floating-point division, so 144 characters gives 2 and the loop reads from positions
            ' 1 and 73. ReDim Preserve keeps the lines already stored and grows the array so the
            ' new lines start at index intJobScriptEntries.
            Dim dblNumRecords As Double
            dblNumRecords = strInfo.Length / 72
            ReDim Preserve holdJobScript(CInt(dblNumRecords) + intJobScriptEntries)
            For nCtr As Double = 1 To dblNumRecords
                s1 = getJobScriptLine(Mid(strInfo, 1 + ((CInt(nCtr) - 1) * 72), 72))
                holdJobScript(CInt(nCtr - 1) + intJobScriptEntries) = s1
            Next
            intJobScriptEntries = intJobScriptEntries + CInt(dblNumRecords)
        Else
            Dim dblNumRecords As Double
            ' Other replies use 128-character records, and a partial last record counts as one
            ' more. Example: 300 characters gives 2.34375, raised to 3.34375. The loop then takes
            ' pieces at positions 1, 129 and 257, the last being 44 characters, and CInt adds 3 to
            ' intJobScriptEntries.
            dblNumRecords = strInfo.Length / 128
            If strInfo.Length Mod 128 <> 0 Then
                dblNumRecords = dblNumRecords + 1
            End If
            ReDim Preserve holdJobScript(CInt(dblNumRecords) + intJobScriptEntries)
            For nCtr As Double = 1 To dblNumRecords
                s1 = getJobScriptLine(Mid(strInfo, 1 + ((CInt(nCtr) - 1) * 128), 128))
                holdJobScript(CInt(nCtr - 1) + intJobScriptEntries) = s1
            Next
            intJobScriptEntries = intJobScriptEntries + CInt(dblNumRecords)
        End If

        ' Detaches this handler after every message, not only after 'Done', and outside any Try.
        ' The timeout handler stays attached unless 'Done' arrived.
        RemoveHandler EntryPoint._SCBJobMenu.NotifyProcessCommand, AddressOf ProcessReport

    End Sub

    ''' <summary>
    ''' Formats one record. A piece exactly equal to 'PACT', with no padding, becomes ' !PACT' with
    ''' no line break. Any other piece is trimmed, prefixed with a space and ended with
    ''' Environment.NewLine.
    ''' </summary>
    Private Function getJobScriptLine(ByVal piece As String) As String
        Dim sRet As String = ""
        If piece = "PACT" Then
            sRet = " !" & piece.Trim
        Else
            sRet = " " & piece.Trim & System.Environment.NewLine
        End If
        Return sRet
    End Function

End Class
