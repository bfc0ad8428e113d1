' Validates the entry form for the report chosen in _ReportSelection, has that report's control
' send its data, and then submits a job command to the server through the job-menu socket. Submit
' runs each step in order: it clears the job-script output, validates child controls, runs the
' report's Check function (stopping there if it fails), and calls the control's Send. It then sets
' up communications, resets the callback object, attaches the reply and timeout handlers, and
' sends the command. Submit returns only after _IsSearching and _IsProcessing have both been set
' back to False elsewhere. The Check functions share one pattern: show a message, try to focus the
' empty field, and return False.
Imports TELTANORSystem.TELTANORNetBase.TELTANORGlobal
Imports TELTANORSystem.TELTANORNetBase.TELTANORStartup
Imports TELTANORSystem.TELTANORNetControls.TELTANORForm
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.ConstantsAndStructures.TELTANORConstants
Imports TELTANORSystem.ConstantsAndStructures.TELTANORNetBaseDataStructures

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

#Region "Main Event"

    Private Sub Submit()
        ' Starts empty and is the same variable later passed to ServerCommandInfo as the command's
        ' record key, after the selected control's Send has been given it.
        Dim strRecordKey As String = ""
        Dim sModuleID As String
        Dim sTaskID As String

        ' Resets the job-script entry count and clears frmJobScript's text box, so output from an
        ' earlier submission is not mixed with this one.
        intJobScriptEntries = 0
        frmJobScript.RichTextBox1.Clear()
        Try
            ' Raises the Validating events of the child controls before the Check functions read
            ' their values; any exception is swallowed so a validation error cannot stop the
            ' submit.
            Me.ValidateChildren()
        Catch ex As Exception
        End Try

        ' Each case checks the form first and leaves Submit before anything is sent if the check
        ' fails. On success, DisplayMsg("") clears any earlier error message. A code that matches
        ' no case skips this block and still goes on to send a command with an empty key.
        Select Case _ReportSelection
            Case "FAI004"
                If CheckFAI004() = False Then Exit Sub
                DisplayMsg("")
                ucFAI004.Send(strRecordKey)
            Case "FAI091"
                If CheckFAI091() = False Then Exit Sub
                DisplayMsg("")
                ucFAI091.Send(strRecordKey)
            Case "FAI110"
                If CheckFAI110() = False Then Exit Sub
                DisplayMsg("")
                ucFAI110.Send(strRecordKey)
            Case "FAI210"
                If CheckFAI210() = False Then Exit Sub
                DisplayMsg("")
                ucFAI210.Send(strRecordKey)
            Case "FAI310"
                If CheckFAI310() = False Then Exit Sub
                DisplayMsg("")
                ucFAI310.Send(strRecordKey)
            Case "FAI410"
                If CheckFAI410() = False Then Exit Sub
                DisplayMsg("")
                ucFAI410.Send(strRecordKey)
            Case "FAI510"
                If CheckFAI510() = False Then Exit Sub
                DisplayMsg("")
                ucFAI510.Send(strRecordKey)
            Case "FAI610"
                If CheckFAI610() = False Then Exit Sub
                DisplayMsg("")
                ucFAI610.Send(strRecordKey)
            Case "FAI710"
                If CheckFAI710() = False Then Exit Sub
                DisplayMsg("")
                ucFAI710.Send(strRecordKey)
            Case "FAI730"
                If CheckFAI730() = False Then Exit Sub
                DisplayMsg("")
                ucFAI730.Send(strRecordKey)
            Case "FAI750"
                If CheckFAI750() = False Then Exit Sub
                DisplayMsg("")
                ucFAI750.Send(strRecordKey)
            Case "FAS020"
                If CheckFAS020() = False Then Exit Sub
                DisplayMsg("")
                ucFAS020.Send(strRecordKey)
            Case "FAS030"
                If CheckFAS030() = False Then Exit Sub
                DisplayMsg("")
                ucFAS030.Send(strRecordKey)
            Case "FAS040"
                If CheckFAS040() = False Then Exit Sub
                DisplayMsg("")
                ucFAS040.Send(strRecordKey)
            Case "FAS070"
                If CheckFAS070() = False Then Exit Sub
                DisplayMsg("")
                ucFAS070.Send(strRecordKey)
            Case "FAS080"
                If CheckFAS080() = False Then Exit Sub
                DisplayMsg("")
                ucFAS080.Send(strRecordKey)
            Case "FAS090"
                If CheckFAS090() = False Then Exit Sub
                DisplayMsg("")
                ucFAS090.Send(strRecordKey)
            Case "FAS100"
                If CheckFAS100() = False Then Exit Sub
                DisplayMsg("")
                ucFAS100.Send(strRecordKey)
            Case "FAS105"
                If CheckFAS105() = False Then Exit Sub
                DisplayMsg("")
                ucFAS105.Send(strRecordKey)
            Case "FAS108"
                If CheckFAS108() = False Then Exit Sub
                DisplayMsg("")
                ucFAS108.Send(strRecordKey)
            Case "FAS110"
                If CheckFAS110() = False Then Exit Sub
                DisplayMsg("")
                ucFAS110.Send(strRecordKey)
            Case "FAS120"
                If CheckFAS120() = False Then Exit Sub
                DisplayMsg("")
                ucFAS120.Send(strRecordKey)
            Case "FAS125"
                If CheckFAS125() = False Then Exit Sub
                DisplayMsg("")
                ucFAS125.Send(strRecordKey)
            Case "FAS127"
                If CheckFAS127() = False Then Exit Sub
                DisplayMsg("")
                ucFAS127.Send(strRecordKey)
            ' FAS135 and FAS136 have no check or control of their own; they reuse CheckFAS130 and
            ' ucFAS130.
            Case "FAS130", "FAS135", "FAS136"
                If CheckFAS130() = False Then Exit Sub
                DisplayMsg("")
                ucFAS130.Send(strRecordKey)
            Case "FAS131"
                If CheckFAS131() = False Then Exit Sub
                DisplayMsg("")
                ucFAS131.Send(strRecordKey)
            Case "FAS140"
                If CheckFAS140() = False Then Exit Sub
                DisplayMsg("")
                ucFAS140.Send(strRecordKey)
            Case "FAS150"
                If CheckFAS150() = False Then Exit Sub
                DisplayMsg("")
                ucFAS150.Send(strRecordKey)
            Case "FAS160"
                If CheckFAS160() = False Then Exit Sub
                DisplayMsg("")
                ucFAS160.Send(strRecordKey)
            Case "FAS200"
                If CheckFAS200() = False Then Exit Sub
                DisplayMsg("")
                ucFAS200.Send(strRecordKey)
            Case "FAS260"
                If CheckFAS260() = False Then Exit Sub
                DisplayMsg("")
                ucFAS260.Send(strRecordKey)
            Case "FAS270"
                If CheckFAS270() = False Then Exit Sub
                DisplayMsg("")
                ucFAS270.Send(strRecordKey)
            Case "FAS280"
                If CheckFAS280() = False Then Exit Sub
                DisplayMsg("")
                ucFAS280.Send(strRecordKey)
            Case "FAS290"
                If CheckFAS290() = False Then Exit Sub
                DisplayMsg("")
                ucFAS290.Send(strRecordKey)
            Case "FAS300"
                If CheckFAS300() = False Then Exit Sub
                DisplayMsg("")
                ucFAS300.Send(strRecordKey)
            Case "FAS500"
                If CheckFAS500() = False Then Exit Sub
                DisplayMsg("")
                ucFAS500.Send(strRecordKey)
        End Select

        ' These defaults are the values sent for any selection, including one that is not listed
        ' below.
        sModuleID = "03"
        sTaskID = "01"
        ' Every listed report code gets the same module "03" and task "01" as the defaults above,
        ' so all reports currently share one server module and task.
        Select Case _ReportSelection
            Case "FAI004", "FAI091", "FAI110", "FAI210", "FAI310", "FAI410", "FAI510", "FAI610", _
                "FAI710", "FAI730", "FAI750", "FAS020", _
                "FAS030", "FAS040", "FAS070", "FAS080", "FAS090", "FAS100", "FAS105", "FAS108", "FAS110", _
                "FAS120", "FAS125", "FAS127", "FAS130", "FAS131", "FAS135", "FAS136", "FAS140", "FAS150", "FAS160", _
                "FAS200", "FAS260", "FAS270", "FAS280", "FAS290", "FAS300", "FAS500"

                '**********************************************************************************************************************************
                sModuleID = "03"
                sTaskID = "01"
        End Select

        '**********************************************************************************************************************************
        With _TaskInformation
            ' The task information must be filled in before SetupComms, which receives it and is
            ' also given the "QSYSTEM" and "JOBMENU" arguments.
            .Task_App = "QCC"
            .Task_Module = "QJS"
            .Task_Task = "GENERAL"
        End With
        _QStartup.SetupComms(_TaskInformation, "QSYSTEM", "JOBMENU")
        Try
            ' Lets pending window messages run before closing the progress display; a failure in
            ' either call is ignored.
            System.Windows.Forms.Application.DoEvents()
            CloseProgress()
        Catch ex As Exception
        End Try

        ' ClientSocket is read only after SetupComms has run. The proxy is given the same task
        ' information that goes into the command below.
        _SocketProxyJobMenu = ClientSocket
        _SocketProxyJobMenu.TaskInfo = _TaskInformation
        Try
            System.Windows.Forms.Application.DoEvents()
            CloseProgress()
        Catch ex As Exception
        End Try

        ' Caching is turned off and records from any earlier request are discarded, so
        ' ProcessReport sees only this job's reply.
        _SCBJobMenu.Caching = MySocketCallBack.CACHING_MODE.NO_CACHING
        _SCBJobMenu.ResetRecords()
        ' _IsSearching must be True before the command goes out, or the wait loop below would fall
        ' straight through.
        _IsSearching = True
        _IsProcessing = False

        ' The reply and timeout handlers are attached before SendCommand, so a reply or timeout
        ' for this command reaches ProcessReport or HandleTimeout.
        AddHandler _SCBJobMenu.NotifyProcessCommand, AddressOf ProcessReport
        AddHandler _SCBJobMenu.NotifyServerTimeout, AddressOf HandleTimeout

        ' Carries the proxy's task information, module "03", task "01", the fixed values "00" and
        ' "Y", and the record key.
        _SocketProxyJobMenu.SendCommand(New ServerCommandInfo(_SocketProxyJobMenu.TaskInfo, _
            sModuleID, sTaskID, "00", "Y", strRecordKey))
        ' Busy-waits while keeping the form responsive to messages. The first loop ends only when
        ' other code sets _IsSearching to False, and the second when _IsProcessing is False. If
        ' neither flag is ever cleared, Submit does not return.
        While (_IsSearching)
            System.Windows.Forms.Application.DoEvents()
        End While
        While (_IsProcessing)
            System.Windows.Forms.Application.DoEvents()
        End While
    End Sub

#End Region

#Region "Check Functions"

    ''' <summary>
    ''' Returns False only when the mode combo's text is exactly "", so whitespace passes. It shows
    ''' a message and tries to focus the combo; a focus failure is ignored, and the False result
    ''' still stops Submit.
    ''' </summary>
    Private Function CheckFAI004() As Boolean
        Dim isOK As Boolean = True

        With FAI004
            If (.qcboMode.Text = "") Then
                isOK = False
                DisplayMsg("You must select an Update Mode.")
                Try
                    .qcboMode.Focus()
                Catch ex As Exception
                End Try
            Else
            End If

        End With
        Return (isOK)
    End Function

    ''' <summary>
    ''' Same rule as CheckFAI004, applied to FAI091's qcboUpMode.
    ''' </summary>
    Private Function CheckFAI091() As Boolean
        Dim isOK As Boolean = True

        With FAI091
            If (.qcboUpMode.Text = "") Then
                isOK = False
                DisplayMsg("You must select an Update Mode.")
                Try
                    .qcboUpMode.Focus()
                Catch ex As Exception
                End Try
            Else
            End If

        End With
        Return (isOK)
    End Function

    ''' <summary>
    ''' Same rule, applied to FAI110's qcboUpdMode.
    ''' </summary>
    Private Function CheckFAI110() As Boolean
        Dim isOK As Boolean = True

        With FAI110
            If (.qcboUpdMode.Text = "") Then
                isOK = False
                DisplayMsg("You must select an Update Mode.")
                Try
                    .qcboUpdMode.Focus()
                Catch ex As Exception
                End Try
            Else
            End If

        End With
        Return (isOK)
    End Function

    ''' <summary>
    ''' Same rule, applied to FAI210's qcboUpMode.
    ''' </summary>
    Private Function CheckFAI210() As Boolean
        Dim isOK As Boolean = True

        With FAI210
            If (.qcboUpMode.Text = "") Then
                isOK = False
                DisplayMsg("You must select an Update Mode.")
                Try
                    .qcboUpMode.Focus()
                Catch ex As Exception
                End Try
            Else
            End If

        End With
        Return (isOK)
    End Function

    ''' <summary>
    ''' Checks two fields in order and reports only the first empty one. If both the inventory set
    ''' and the update mode are empty, only the inventory-set message is shown and that combo gets
    ''' focus. The user sees the update-mode message on the next submit.
    ''' </summary>
    Private Function CheckFAI310() As Boolean
        Dim isOK As Boolean = True

        With FAI310
            If (.qcboInvSet.Text = "") Then
                isOK = False
                DisplayMsg("You must select an Inventory Set.")
                Try
                    .qcboInvSet.Focus()
                Catch ex As Exception
                End Try
            ElseIf (.qcboUpMode.Text = "") Then
                isOK = False
                DisplayMsg("You must select an Update Mode.")
                Try
                    .qcboUpMode.Focus()
                Catch ex As Exception
                End Try
            Else
            End If

        End With
        ' True only when both combos have non-empty text.
        Return (isOK)
    End Function

#End Region

End Class
