' Menu and toolbar handlers for the report form, plus helpers for the window title, the status
' strips and saved report presets. Most actions branch on the shared _ReportSelection code and are
' sent either to the user control for that report or to the matching shared data array. Presets
' are stored and loaded under the option ID of EntryPoint._ReportForm's link node, so that form
' and its link node must be set before SaveData or RetrieveData is called. Both of those methods
' are Shared, so they act on the selection and form held in shared state, not on a particular
' instance.
Imports System.Math
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.ModuleLoading
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.Database.Reporting.DataRetriever
Imports TELTANORSystem.TELTANORNetBase.FileNameFormatter

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One input control for each FAI report is created with the form, and the clear-screen handler
    ''' calls into them.
    ''' </summary>
    Friend FAI004 As ucFAI004 = New ucFAI004
    Friend FAI091 As ucFAI091 = New ucFAI091
    Friend FAI110 As ucFAI110 = New ucFAI110
    Friend FAI210 As ucFAI210 = New ucFAI210
    Friend FAI310 As ucFAI310 = New ucFAI310
    Friend FAI410 As ucFAI410 = New ucFAI410
    Friend FAI510 As ucFAI510 = New ucFAI510
    Friend FAI610 As ucFAI610 = New ucFAI610
    Friend FAI710 As ucFAI710 = New ucFAI710
    Friend FAI730 As ucFAI730 = New ucFAI730
    Friend FAI750 As ucFAI750 = New ucFAI750
    Friend retrieveClick As Boolean = False
    Friend ReportName As String = ""
    ''' <summary>
    ''' Fallback text that Description returns when no link node is set.
    ''' </summary>
    Private _DEFAULTDESC As String = "Report"

    Public Sub New()

        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Clears the input fields of the control that matches the current report selection. A
    ''' selection code not listed here matches no case, so nothing is cleared and no error is
    ''' raised.
    ''' </summary>
    Private Sub ClearScreenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearScreenToolStripMenuItem.Click

        Select Case _ReportSelection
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
            ' These three selection codes share the one FAS130 control, so clearing any of them
            ' resets the same fields.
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

    Private Sub SubmitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubmitToolStripMenuItem.Click
        Submit()
    End Sub

    Private Sub PrintScreenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintScreenToolStripMenuItem.Click
        TELTANORFormPrinter.PrintForm(Me, True, True) 'Copy, justification as in screen
    End Sub

    Private Sub tlStrpBttnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnClose.Click

        Close()

    End Sub

    ''' <summary>
    ''' Fills the shared job-script form with the held script and shows it. Any exception is
    ''' swallowed, so if this fails the user sees nothing and no message.
    ''' </summary>
    Private Sub ViewJobScriptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewJobScriptToolStripMenuItem.Click

        Try
            With EntryPoint.JobScriptForm

                ' Join with an empty separator concatenates the held pieces exactly as they are
                ' and adds nothing between them.
                .RichText = Join(holdJobScript, "")

                .Show()

            End With

        Catch ex As Exception
            'ignore
        End Try

    End Sub

    Private Sub SetUpStatusStrips()

        ' A new manager bound to this form is created on each call and replaces the one held
        ' before. The Boolean flags are passed by position, so their order must match the
        ' manager's SetUpStatusStrips signature.
        _SSManager = New TELTANORStatusStripManager(Me)
        _SSManager.SetUpStatusStrips(True, True, True, False, False, True, True, True, True, TELTANORStatusStripMode.ReportingRecord, DATA_FORM_MODE.None)

    End Sub

    ''' <summary>
    ''' Returns True for an empty string, a string of only spaces, or Nothing, because RTrim gives
    ''' "" for Nothing and Len of that is 0. A string with text after leading spaces, such as "  x",
    ''' is not blank.
    ''' </summary>
    Friend Function BlankStringValue(ByVal strValue As String) As Boolean

        BlankStringValue = False
        If Len(RTrim(strValue)) < 1 Then BlankStringValue = True

    End Function

    ''' <summary>
    ''' Builds the caption as title, padding, year and district, the same padding, then system name.
    ''' Each padding run is (120 - combined length) \ 2 spaces. For example, if the combined length
    ''' is 80, the padding is 20 spaces and the caption is 120 characters. If the combined length is
    ''' 81, the padding is 19 spaces and the caption is 119 characters, because integer division
    ''' drops the remainder.
    ''' </summary>
    Friend Sub SetFormTitle(ByVal strTitle As String)

        'The length of the assigned title.
        Dim intTitleLength As Integer

        'Specified length of the title.
        Dim intTitleSpecLength As Integer

        Dim reportTitle As String
        Dim systemName As String
        Dim yearAndDistrict As String
        Dim strBlanks As String

        ' Counts from 1 up to the padding width, so when the width is zero or negative the loop
        ' below runs no times.
        Dim LoopCntr As Long

        'Set reportTitle.
        reportTitle = strTitle

        'Set systemName.
        systemName = "TELTANOR/OASIS"

        'Set yearAndDistrict.
        yearAndDistrict = "Year: " & TELTANORClass.UserYear & " Dist: " & TELTANORClass.UserDiNo & " - " & RTrim(TELTANORClass.UserDiName)

        'Get the length of all three title strings.
        intTitleLength = Len(reportTitle) + Len(systemName) + Len(yearAndDistrict)

        'Determine the number of spaces between each string so that the string is centered.
        'Set the specified length of the title based on a 15 inch screen.
        intTitleSpecLength = 120

        'Determine how many blanks are needed.

        intTitleSpecLength = (intTitleSpecLength - intTitleLength) \ 2

        ' Starts empty so that a combined length of 120 or more gives no padding between the
        ' parts.
        strBlanks = ""

        ' When the three parts together are longer than 120 characters, the padding is negative
        ' and the parts are joined with no spaces.
        For LoopCntr = 1 To intTitleSpecLength

            strBlanks = strBlanks & " "

        Next

        'Set the title
        Me.Text = reportTitle & strBlanks & yearAndDistrict & strBlanks & systemName

    End Sub

    ''' <summary>
    ''' Only FAI reports keep presets, and any other selection is ignored without saving. The array
    ''' is kept by reference, so later changes the caller makes to values also show in the shared
    ''' field.
    ''' Each preset is stored under the option ID of the report form's current link node, which must
    ''' be set.
    ''' </summary>
    Public Shared Sub SaveData(ByVal values() As String)

        Select Case _ReportSelection
            Case "FAI004"
                dataFAI004 = values
                ' The shared field is set before the save, so it holds the new values even if
                ' SaveUserPreset throws.
                SaveUserPreset(EntryPoint._ReportForm.MyLinkNode.OptionID, dataFAI004)
            Case "FAI091"
                dataFAI091 = values
                SaveUserPreset(EntryPoint._ReportForm.MyLinkNode.OptionID, dataFAI091)
            Case "FAI110"
                dataFAI110 = values
                SaveUserPreset(EntryPoint._ReportForm.MyLinkNode.OptionID, dataFAI110)
            Case "FAI210"
                dataFAI210 = values
                SaveUserPreset(EntryPoint._ReportForm.MyLinkNode.OptionID, dataFAI210)
            Case "FAI310"
                dataFAI310 = values
                SaveUserPreset(EntryPoint._ReportForm.MyLinkNode.OptionID, dataFAI310)
            Case "FAI410"
                dataFAI410 = values
                SaveUserPreset(EntryPoint._ReportForm.MyLinkNode.OptionID, dataFAI410)
            Case "FAI510"
                dataFAI510 = values
                SaveUserPreset(EntryPoint._ReportForm.MyLinkNode.OptionID, dataFAI510)
            Case "FAI610"
                dataFAI610 = values
                SaveUserPreset(EntryPoint._ReportForm.MyLinkNode.OptionID, dataFAI610)
            Case "FAI710"
                dataFAI710 = values
                SaveUserPreset(EntryPoint._ReportForm.MyLinkNode.OptionID, dataFAI710)
            Case "FAI730"
                dataFAI730 = values
                SaveUserPreset(EntryPoint._ReportForm.MyLinkNode.OptionID, dataFAI730)
            Case "FAI750"
                dataFAI750 = values
                SaveUserPreset(EntryPoint._ReportForm.MyLinkNode.OptionID, dataFAI750)
        End Select

    End Sub

    ''' <summary>
    ''' Loads the stored preset for the current FAI selection, keyed by the report form's link-node
    ''' option ID. The result is cached in that report's shared field and returned. Whatever
    ''' GetUserPreset returns, Nothing included, overwrites the cached field.
    ''' </summary>
    Public Shared Function RetrieveData() As String()

        Select Case _ReportSelection
            Case "FAI004"
                dataFAI004 = GetUserPreset(EntryPoint._ReportForm.MyLinkNode.OptionID)
                Return dataFAI004
            Case "FAI091"
                dataFAI091 = GetUserPreset(EntryPoint._ReportForm.MyLinkNode.OptionID)
                Return dataFAI091
            Case "FAI110"
                dataFAI110 = GetUserPreset(EntryPoint._ReportForm.MyLinkNode.OptionID)
                Return dataFAI110
            Case "FAI210"
                dataFAI210 = GetUserPreset(EntryPoint._ReportForm.MyLinkNode.OptionID)
                Return dataFAI210
            Case "FAI310"
                dataFAI310 = GetUserPreset(EntryPoint._ReportForm.MyLinkNode.OptionID)
                Return dataFAI310
            Case "FAI410"
                dataFAI410 = GetUserPreset(EntryPoint._ReportForm.MyLinkNode.OptionID)
                Return dataFAI410
            Case "FAI510"
                dataFAI510 = GetUserPreset(EntryPoint._ReportForm.MyLinkNode.OptionID)
                Return dataFAI510
            Case "FAI610"
                dataFAI610 = GetUserPreset(EntryPoint._ReportForm.MyLinkNode.OptionID)
                Return dataFAI610
            Case "FAI710"
                dataFAI710 = GetUserPreset(EntryPoint._ReportForm.MyLinkNode.OptionID)
                Return dataFAI710
            Case "FAI730"
                dataFAI730 = GetUserPreset(EntryPoint._ReportForm.MyLinkNode.OptionID)
                Return dataFAI730
            Case "FAI750"
                dataFAI750 = GetUserPreset(EntryPoint._ReportForm.MyLinkNode.OptionID)
                Return dataFAI750
        End Select
        ' Reached for any selection other than the FAI reports, so callers must handle Nothing
        ' here.
        Return Nothing

    End Function

    ''' <summary>
    ''' Returns the link node's description with leading and trailing spaces trimmed, or the default
    ''' text when this form has no link node.
    ''' </summary>
    Private Function Description() As String

        If _MyLinkNode Is Nothing Then Return _DEFAULTDESC

        Return Trim(_MyLinkNode.Description)

    End Function

    'Show recently run jobs
    Private Sub tsmRecentJobs_Click(sender As Object, e As EventArgs) Handles tsmRecentJobs.Click
        ' The grid is refreshed before the form is shown, so the list is current even when the
        ' form was already open.
        frmRecentJobs.UpdateGrid()
        frmRecentJobs.Show()
    End Sub

End Class
