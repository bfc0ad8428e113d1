' Builds a report screen when the form loads: it gives the toolbar buttons their icons and
' shortcut tooltips, sets up the job menus, then picks one report user control by the selection
' string and places it. For that control it also registers the required fields, sizes the form
' around it and sets the title. LoadSelection must run before the form loads, because Load reads
' the shared _ReportSelection it sets, and the value applies to whichever frmReport loads next.
' After loading, Ctrl+H toggles highlighting of the registered required fields, the Submit button
' hands off to Submit, and DisplayMsg writes to the status strip through _SSManager.
Imports TELTANORSystem.TELTANORNetBase
Imports System.IO
Imports TELTANORSystem.TELTANORNetShared

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Runs once per form instance, before it is first shown, so every size set here is the
    ''' starting size the user sees. The status strips are set up first, ahead of any icons or
    ''' report controls.
    ''' </summary>
    Private Sub frmReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetUpStatusStrips()
        ' Each toolbar button gets a 24-pixel icon converted to a bitmap, because ToolStrip items
        ' take an Image, not an Icon. The tooltip text only advertises the shortcuts; it does not
        ' bind them.
        Me.Icon = TELTANORGlobal.GetTELTANORIcon("icoACTXDLL24")
        Me.tlStrpBttnSave.Image = TELTANORGlobal.GetTELTANORIcon("icoDISJ24").ToBitmap ' Save
        Me.tlStrpBttnSave.ToolTipText = "Save [Ctrl+A]"
        Me.tlStrpBttnRetrieve.Image = TELTANORGlobal.GetTELTANORIcon("icoOPEN24").ToBitmap ' Retrieve
        Me.tlStrpBttnRetrieve.ToolTipText = "Retrieve [Ctrl+T]"
        Me.tlStrpBttnClear.Image = TELTANORGlobal.GetTELTANORIcon("icoERASE24").ToBitmap ' Erase
        Me.tlStrpBttnClear.ToolTipText = "Clear Screen [Shift+F1]"
        Me.tlStrpBttnSubmit.Image = TELTANORGlobal.GetTELTANORIcon("icoEXECUTE24").ToBitmap ' Execute
        Me.tlStrpBttnSubmit.ToolTipText = "Submit [Ctrl+S]"
        Me.tlStrpBttnPrtScreen.Image = TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap ' Print Screen
        Me.tlStrpBttnPrtScreen.ToolTipText = "Print Screen [F11]"
        Me.tlStrpBttnClose.Image = TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap ' Exit
        Me.tlStrpBttnClose.ToolTipText = "Close Form [F12]"
        ' The Nothing arguments leave those parts of the call unset, so only the icon key is
        ' applied to the Recent Jobs menu item.
        SetupMenuAndButton(tsmRecentJobs, Nothing, "icoRECENTJOB24", Nothing)
        ' Once a job was launched in this session, every report screen offers the list.
        tsmRecentJobs.Enabled = frmRecentJobs.LaunchedJobs.Count > 0
        ' The caption is only replaced when the item is enabled, so a disabled item keeps the text
        ' it was designed with.
        If tsmRecentJobs.Enabled Then tsmRecentJobs.Text = "Recently Submitted Jobs"
        SetupMenuAndButton(ViewJobScriptToolStripMenuItem, Nothing, "icoVIEWJOB24", Nothing)
        ' Each case keys on the exact string passed to LoadSelection, and the match is
        ' case-sensitive. A value with no matching case falls through: no report control is added
        ' and the form keeps its designer size and title.
        Select Case _ReportSelection
            Case "FAI004"
                ' Every report control is placed at (40, 80) in the form's client area, below the
                ' toolbar and menu.
                FAI004.Left = 40
                FAI004.Top = 80
                Me.Controls.Add(FAI004)
                ' The form size comes from the MySize of the control's type, not from the placed
                ' instance, with 100 added to the width and 170 to the height. For example, a
                ' MySize of 600x400 gives a 700x570 form, leaving room around the control placed
                ' at (40, 80).
                Me.Size = New Size(ucFAI004.MySize.Width + 100, ucFAI004.MySize.Height + 170)
                SetFormTitle("Online Barcode & Fixed Asset Maintenance (FAI004)")
            Case "FAI091"
                FAI091.Left = 40
                FAI091.Top = 80
                Me.Controls.Add(FAI091)
                ' This case registers required fields with RegisterTaggedRequired on the control
                ' itself. The FAS cases instead pass the control's GetRequiredFields list to
                ' RequiredFieldsHighlighter.RegisterForm. Cases that call neither, such as FAI004
                ' and FAI110, register nothing for Ctrl+H to highlight.
                RegisterTaggedRequired(FAI091)
                Me.Size = New Size(ucFAI091.MySize.Width + 100, ucFAI091.MySize.Height + 170)
                SetFormTitle("Synchronize Barcode Report (FAI091)")
            Case "FAI110"
                FAI110.Left = 40
                FAI110.Top = 80
                Me.Controls.Add(FAI110)
                Me.Size = New Size(ucFAI110.MySize.Width + 100, ucFAI110.MySize.Height + 170)
                SetFormTitle(" Select Fixed Assets For Inventory (FAI110)")
            Case "FAI210"
                FAI210.Left = 40
                FAI210.Top = 80
                Me.Controls.Add(FAI210)
                RegisterTaggedRequired(FAI210)
                Me.Size = New Size(ucFAI210.MySize.Width + 100, ucFAI210.MySize.Height + 170)
                SetFormTitle("Status Report For Barcode File Update (FAI210)")
            Case "FAI310"
                FAI310.Left = 40
                FAI310.Top = 80
                Me.Controls.Add(FAI310)
                RegisterTaggedRequired(FAI310)
                Me.Size = New Size(ucFAI310.MySize.Width + 100, ucFAI310.MySize.Height + 170)
                SetFormTitle("Update Fixed Assets Report (FAI310)")
            Case "FAI410"
                FAI410.Left = 40
                FAI410.Top = 80
                Me.Controls.Add(FAI410)
                RegisterTaggedRequired(FAI410)
                Me.Size = New Size(ucFAI410.MySize.Width + 100, ucFAI410.MySize.Height + 170)
                SetFormTitle("Assets to be Marked as Lost (FAI410)")
            Case "FAI510"
                FAI510.Left = 40
                FAI510.Top = 80
                Me.Controls.Add(FAI510)
                RegisterTaggedRequired(FAI510)
                Me.Size = New Size(ucFAI510.MySize.Width + 100, ucFAI510.MySize.Height + 170)
                SetFormTitle("Delete Resolved Assets Report (FAI510)")
            Case "FAI610"
                FAI610.Left = 40
                FAI610.Top = 80
                Me.Controls.Add(FAI610)
                Me.Size = New Size(ucFAI610.MySize.Width + 100, ucFAI610.MySize.Height + 170)
                SetFormTitle("Rollback Fixed Assets History Report (FAI610)")
            Case "FAI710"
                FAI710.Left = 40
                FAI710.Top = 80
                Me.Controls.Add(FAI710)
                RegisterTaggedRequired(FAI710)
                Me.Size = New Size(ucFAI710.MySize.Width + 100, ucFAI710.MySize.Height + 170)
                SetFormTitle("Inventory Status Report (FAI710)")
            Case "FAI730"
                FAI730.Left = 40
                FAI730.Top = 80
                Me.Controls.Add(FAI730)
                Me.Size = New Size(ucFAI730.MySize.Width + 100, ucFAI730.MySize.Height + 170)
                SetFormTitle("Unresolved Assets in the Inventory Set (FAI730)")
            Case "FAI750"
                FAI750.Left = 40
                FAI750.Top = 80
                Me.Controls.Add(FAI750)
                Me.Size = New Size(ucFAI750.MySize.Width + 100, ucFAI750.MySize.Height + 170)
                SetFormTitle("Fixed Assets History Report (FAI750)")

            Case "FAS020"
                FAS020.Left = 40
                FAS020.Top = 80
                Me.Controls.Add(FAS020)
                ' Registration ties this form to the control's required-field list, which is what
                ' HighlightRequiredFields and UnHighlightRequiredFields act on when Ctrl+H is
                ' pressed.
                RequiredFieldsHighlighter.RegisterForm(Me, FAS020.GetRequiredFields())
                Me.Size = New Size(ucFAS020.MySize.Width + 100, ucFAS020.MySize.Height + 170)
                SetFormTitle("Location Master (FAS020)")
            Case "FAS030"
                FAS030.Left = 40
                FAS030.Top = 80
                Me.Controls.Add(FAS030)
                RequiredFieldsHighlighter.RegisterForm(Me, FAS030.GetRequiredFields())
                Me.Size = New Size(ucFAS030.MySize.Width + 100, ucFAS030.MySize.Height + 170)
                SetFormTitle("Category Master (FAS030)")
            Case "FAS040"
                FAS040.Left = 40
                FAS040.Top = 80
                Me.Controls.Add(FAS040)
                RequiredFieldsHighlighter.RegisterForm(Me, FAS040.GetRequiredFields())
                Me.Size = New Size(ucFAS040.MySize.Width + 100, ucFAS040.MySize.Height + 170)
                SetFormTitle(" Type Master (FAS040)")
            Case "FAS070"
                FAS070.Left = 40
                FAS070.Top = 80
                Me.Controls.Add(FAS070)
                ' This case sets no size and registers no required fields, so the control sits
                ' inside the form's designer size.
                SetFormTitle("Fixed Asset Report (FAS070)")
            Case "FAS080"
                FAS080.Left = 40
                FAS080.Top = 80
                Me.Controls.Add(FAS080)
                RequiredFieldsHighlighter.RegisterForm(Me, FAS080.GetRequiredFields())
                Me.Size = New Size(ucFAS080.MySize.Width + 100, ucFAS080.MySize.Height + 170)
                SetFormTitle("New and Changed Assets (FAS080)")
            Case "FAS090"
                FAS090.Left = 40
                FAS090.Top = 80
                Me.Controls.Add(FAS090)
                RequiredFieldsHighlighter.RegisterForm(Me, FAS090.GetRequiredFields())
                ' This report uses wider margins of 150 and 220 instead of 100 and 170, so a
                ' 600x400 MySize gives a 750x620 form.
                Me.Size = New Size(ucFAS090.MySize.Width + 150, ucFAS090.MySize.Height + 220)
                SetFormTitle("Asset Distribution by Category (FAS090)")
            Case "FAS100"
                FAS100.Left = 40
                FAS100.Top = 80
                Me.Controls.Add(FAS100)
                RequiredFieldsHighlighter.RegisterForm(Me, FAS100.GetRequiredFields())
                Me.Size = New Size(ucFAS100.MySize.Width + 100, ucFAS100.MySize.Height + 170)
                SetFormTitle("Assets by Tag (FAS100)")
            Case "FAS105"
                FAS105.Left = 40
                FAS105.Top = 80
                Me.Controls.Add(FAS105)
                RequiredFieldsHighlighter.RegisterForm(Me, FAS105.GetRequiredFields())
                Me.Size = New Size(ucFAS105.MySize.Width + 100, ucFAS105.MySize.Height + 170)
                SetFormTitle("Deleted Assets by Tag (FAS105)")
            Case "FAS108"
                FAS108.Left = 40
                FAS108.Top = 80
                Me.Controls.Add(FAS108)
                RequiredFieldsHighlighter.RegisterForm(Me, FAS108.GetRequiredFields())
                ' The margins here are 300 on both axes, and a minimum size is added so the user
                ' cannot shrink the form below 400x580.
                Me.Size = New Size(ucFAS108.MySize.Width + 300, ucFAS108.MySize.Height + 300)
                Me.MinimumSize = New Size(400, 580)
                SetFormTitle("Assets by Serial Number (FAS108)")
            Case "FAS110"
                FAS110.Left = 40
                FAS110.Top = 80
                Me.Controls.Add(FAS110)
                RequiredFieldsHighlighter.RegisterForm(Me, FAS110.GetRequiredFields())
                ' The margins here are 170 and 250, so a 600x400 MySize gives a 770x650 form.
                Me.Size = New Size(ucFAS110.MySize.Width + 170, ucFAS110.MySize.Height + 250)
                SetFormTitle("Assets by Project (FAS110)")
            Case "FAS120"
                FAS120.Left = 40
                FAS120.Top = 80
                Me.Controls.Add(FAS120)
                RequiredFieldsHighlighter.RegisterForm(Me, FAS120.GetRequiredFields())
                Me.Size = New Size(ucFAS120.MySize.Width + 100, ucFAS120.MySize.Height + 170)
                SetFormTitle("Depreciated Assets (FAS120)")
            Case "FAS125"
                FAS125.Left = 40
                FAS125.Top = 80
                Me.Controls.Add(FAS125)
                RequiredFieldsHighlighter.RegisterForm(Me, FAS125.GetRequiredFields())
                Me.Size = New Size(ucFAS125.MySize.Width + 100, ucFAS125.MySize.Height + 170)
                SetFormTitle("Depreciation Report (FAS125)")
            Case "FAS127"
                FAS127.Left = 40
                FAS127.Top = 80
                Me.Controls.Add(FAS127)
                RequiredFieldsHighlighter.RegisterForm(Me, FAS127.GetRequiredFields())
                Me.Size = New Size(ucFAS127.MySize.Width + 100, ucFAS127.MySize.Height + 170)
                SetFormTitle("GASB34 Depreciation (FAS127)")
            Case "FAS130"
                FAS130.Left = 40
                FAS130.Top = 80
                Me.Controls.Add(FAS130)
                RequiredFieldsHighlighter.RegisterForm(Me, FAS130.GetRequiredFields())
                Me.Size = New Size(ucFAS130.MySize.Width + 100, ucFAS130.MySize.Height + 170)
                SetFormTitle("Building (Replace cost) (FAS130)")
            Case "FAS131"
                FAS131.Left = 40
                FAS131.Top = 80
                Me.Controls.Add(FAS131)
                RequiredFieldsHighlighter.RegisterForm(Me, FAS131.GetRequiredFields())
                Me.Size = New Size(ucFAS131.MySize.Width + 100, ucFAS131.MySize.Height + 170)
                SetFormTitle("Building (Extended cost) (FAS131)")
            Case "FAS135"
                ' This case places, registers and sizes the same FAS130 control as the FAS130
                ' case; only the title differs. The FAS136 case below does the same.
                FAS130.Left = 40
                FAS130.Top = 80
                Me.Controls.Add(FAS130)
                RequiredFieldsHighlighter.RegisterForm(Me, FAS130.GetRequiredFields())
                Me.Size = New Size(ucFAS130.MySize.Width + 100, ucFAS130.MySize.Height + 170)
                SetFormTitle("Building/Room (Replace cost) (FAS135)")
            Case "FAS136"
                FAS130.Left = 40
                FAS130.Top = 80
                Me.Controls.Add(FAS130)
                RequiredFieldsHighlighter.RegisterForm(Me, FAS130.GetRequiredFields())
                Me.Size = New Size(ucFAS130.MySize.Width + 100, ucFAS130.MySize.Height + 170)
                SetFormTitle("Building/Room (Extended cost) (FAS136)")
            Case "FAS140"
                FAS140.Left = 40
                FAS140.Top = 80
                Me.Controls.Add(FAS140)
                RequiredFieldsHighlighter.RegisterForm(Me, FAS140.GetRequiredFields())
                Me.Size = New Size(ucFAS140.MySize.Width + 100, ucFAS140.MySize.Height + 170)
                SetFormTitle("Material Replacement Sched (FAS140)")
            Case "FAS150"
                FAS150.Left = 40
                FAS150.Top = 80
                Me.Controls.Add(FAS150)
                RequiredFieldsHighlighter.RegisterForm(Me, FAS150.GetRequiredFields())
                Me.Size = New Size(ucFAS150.MySize.Width + 100, ucFAS150.MySize.Height + 170)
                SetFormTitle("Material Replacement Reqmnts (FAS150)")
            Case "FAS160"
                FAS160.Left = 40
                FAS160.Top = 80
                Me.Controls.Add(FAS160)
                RequiredFieldsHighlighter.RegisterForm(Me, FAS160.GetRequiredFields())
                Me.Size = New Size(ucFAS160.MySize.Width + 100, ucFAS160.MySize.Height + 170)
                SetFormTitle("Manager Material Repl Reqmnts (FAS160)")
            Case "FAS200"
                FAS200.Left = 40
                FAS200.Top = 80
                Me.Controls.Add(FAS200)
                RequiredFieldsHighlighter.RegisterForm(Me, FAS200.GetRequiredFields())
                Me.Size = New Size(ucFAS200.MySize.Width + 100, ucFAS200.MySize.Height + 170)
                SetFormTitle("Replacement Value Update (FAS200)")
            Case "FAS260"
                FAS260.Left = 40
                FAS260.Top = 80
                Me.Controls.Add(FAS260)
                RequiredFieldsHighlighter.RegisterForm(Me, FAS260.GetRequiredFields())
                Me.Size = New Size(ucFAS260.MySize.Width + 100, ucFAS260.MySize.Height + 170)
                SetFormTitle("Bar Code Cross Ref (FAS260)")
            Case "FAS270"
                FAS270.Left = 40
                FAS270.Top = 80
                Me.Controls.Add(FAS270)
                RequiredFieldsHighlighter.RegisterForm(Me, FAS270.GetRequiredFields())
                Me.Size = New Size(ucFAS270.MySize.Width + 100, ucFAS270.MySize.Height + 170)
                SetFormTitle("Acquisition Reason (FAS270)")
            Case "FAS280"
                FAS280.Left = 40
                FAS280.Top = 80
                Me.Controls.Add(FAS280)
                RequiredFieldsHighlighter.RegisterForm(Me, FAS280.GetRequiredFields())
                Me.Size = New Size(ucFAS280.MySize.Width + 100, ucFAS280.MySize.Height + 170)
                SetFormTitle("Condition Codes (FAS280)")
            Case "FAS290"
                FAS290.Left = 40
                FAS290.Top = 80
                Me.Controls.Add(FAS290)
                RequiredFieldsHighlighter.RegisterForm(Me, FAS290.GetRequiredFields())
                Me.Size = New Size(ucFAS290.MySize.Width + 100, ucFAS290.MySize.Height + 170)
                SetFormTitle("Disposition Reasons (FAS290)")
            Case "FAS300"
                FAS300.Left = 40
                FAS300.Top = 80
                Me.Controls.Add(FAS300)
                RequiredFieldsHighlighter.RegisterForm(Me, FAS300.GetRequiredFields())
                Me.Size = New Size(ucFAS300.MySize.Width + 100, ucFAS300.MySize.Height + 170)
                SetFormTitle("User Defined Fields (FAS300)")
            Case "FAS500"
                FAS500.Left = 40
                FAS500.Top = 80
                Me.Controls.Add(FAS500)
                Me.Size = New Size(ucFAS500.MySize.Width + 100, ucFAS500.MySize.Height + 170)
                ' This case adds the control and sets its size and title but registers no required
                ' fields.
                SetFormTitle("Fixed Asset Clean Sweep (FAS500)")
        End Select
    End Sub
    ''' <summary>
    ''' Shown fires once, after the first display, so the form is raised above other windows only
    ''' when it first appears.
    ''' </summary>
    Private Sub frmReport_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Me.BringToFront()
    End Sub
    ''' <summary>
    ''' KeyUp on the form itself sees keys typed inside child controls only when the form's
    ''' KeyPreview is on.
    ''' </summary>
    Private Sub Form_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        ' Only Ctrl+H is handled. Every other key released on the form passes through with no
        ' effect here.
        If (e.Control AndAlso e.KeyCode = Keys.H) Then
            ' Each press flips _PinkON, and the new value decides which call runs. Two presses
            ' therefore highlight the fields and then clear them again, as long as the flag starts
            ' False. If no required fields were registered for the current report, both calls have
            ' nothing registered to act on.
            _PinkON = Not _PinkON
            If _PinkON Then
                RequiredFieldsHighlighter.HighlightRequiredFields(Me)
            Else
                RequiredFieldsHighlighter.UnHighlightRequiredFields(Me)
            End If
        End If

    End Sub
    ''' <summary>
    ''' This is a Shared method, so it is called on the class before an instance loads. The stored
    ''' string selects the report case in frmReport_Load and must match a case label exactly, for
    ''' example "FAS020".
    ''' </summary>
    Public Shared Sub LoadSelection(ByVal selectTree As String)
        _ReportSelection = selectTree
    End Sub
    ''' <summary>
    ''' This is Friend so that other code in the same assembly can post a status line on this form.
    ''' The message goes straight to _SSManager.setStatusMessage.
    ''' </summary>
    Friend Sub DisplayMsg(ByVal msg As String)

        _SSManager.setStatusMessage(msg)

    End Sub
    ''' <summary>
    ''' The toolbar click only delegates to Submit, so the button and any other caller of Submit
    ''' share one submit path.
    ''' </summary>
    Private Sub tlStrpBttnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnSubmit.Click
        Submit()
    End Sub
End Class
