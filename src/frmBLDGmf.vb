' Shows a fixed asset inventory window for the tree node passed in, with menu and toolbar commands
' to save, save and close, print, clear and close. On Load it fills the status bar, starts two
' timers, sets icons and tooltips, and then applies the mode read from the main form's ProgMode.
' The status timer refreshes the date, time, year, district and site text, while the rotate timer
' only repaints the status label. The caption is rebuilt on every Paint from the reference node's
' text and the user's district. FormHolding disables or re-enables the top-level controls, and
' when releasing it reapplies the mode rules.
Imports System.Globalization
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.TELTANORNetBase
Public Class frmBLDGmf
#Region "Properties"
    Private _caller As Object
    Private _referenceNode As LinkNode
    ''' <summary>
    ''' Set only in SetFormMode: ReadOnlyMode for Inspect, EditMode for ChangeRecord and AddMode for
    ''' Add. Any other ProgMode leaves its earlier value.
    ''' </summary>
    Dim _MyMode As TELTANOREnumerations.DATA_FORM_MODE

#End Region
#Region "Constructors"
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Chains to the parameterless constructor so the designer controls exist before the fields are
    ''' stored. referenceNode must not be Nothing, because the Paint handler reads its Text.
    ''' </summary>
    Public Sub New(caller As Object, referenceNode As LinkNode)
        Me.New
        ' store parameters for later 
        _caller = caller
        _referenceNode = referenceNode

    End Sub

#End Region

#Region "Private Methods"
    Private Sub frmBLDGmf_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills the status bar once here so it is not blank until the first tmrStatus tick.
        UpdateDateTimeInfo()
        tmrStatus.Enabled = True
        tmrRotate.Enabled = True
        SetupMenuIcons()
        SetupToolbar()
        ' Runs last, so its Enabled and Visible settings on the save and clear items are the first
        ' state the user sees.
        SetFormMode()
    End Sub
    ''' <summary>
    ''' Resets the caption on every repaint, so changes to the node text or the user's district show
    ''' on the next paint.
    ''' </summary>
    Private Sub frmBLDGmf_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        CoreRoutines.SetupFormCaption(Me, "Fixed Asset Inventory - " & _referenceNode.Text,
                                                 TELTANORClass.UserDiNo & " - " & TELTANORClass.UserDiName, "TELTANOR/OASIS")
    End Sub
    Private Sub PrintForm()
        TELTANORFormPrinter.PrintForm(Me, True, True)
    End Sub
    Private Sub tsbPrintForm_Click(sender As Object, e As EventArgs) Handles tsbPrintForm.Click, tsmPrint.Click
        PrintForm()
    End Sub
    Private Sub tsbClose_Click(sender As Object, e As EventArgs) Handles tsbClose.Click, tsmClose.Click
        Close()
    End Sub
    'Set icons on menu items
    Private Sub SetupMenuIcons()
        tsmSave.ToolTipText = "Save"
        tsmSave.Image = TELTANORGlobal.GetTELTANORIcon("icoDISJ24").ToBitmap()
        tsmSaveClose.ToolTipText = "Save and Close"
        tsmSaveClose.Image = TELTANORGlobal.GetTELTANORIcon("icoFOLDERANDDISK24").ToBitmap()
        tsmPrint.ToolTipText = "Print this Form"
        tsmPrint.Image = TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap()
        tsmClose.ToolTipText = "Close this Form"
        tsmClose.Image = TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap()
        tsmClear.ToolTipText = "Clear Fields [F4]"
        tsmClear.Image = TELTANORGlobal.GetTELTANORIcon("icoERASE24").ToBitmap()
    End Sub
    'Set icons on toolbar buttons and provide hints
    Private Sub SetupToolbar()
        tsbSave.ToolTipText = "Save [F9]"
        tsbSave.Image = TELTANORGlobal.GetTELTANORIcon("icoDISJ24").ToBitmap()


        tsbClose.ToolTipText = "Close [F12]"
        tsbClose.Image = TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap()


        tsbSaveClose.ToolTipText = "Save and Close [Ctrl + F9]"
        tsbSaveClose.Image = TELTANORGlobal.GetTELTANORIcon("icoFOLDERANDDISK24").ToBitmap()

        tsbPrintForm.ToolTipText = "Print this Form [F11]"
        tsbPrintForm.Image = TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap()
        tsbClear.ToolTipText = "Clear Fields [F4]"
        tsbClear.Image = TELTANORGlobal.GetTELTANORIcon("icoERASE24").ToBitmap()
    End Sub

    Private Sub tmrStatus_Tick(sender As Object, e As EventArgs) Handles tmrStatus.Tick
        'called by timer event
        'update time/date in status bar
        UpdateDateTimeInfo()
    End Sub

    Private Sub tmrRotate_Tick(sender As Object, e As EventArgs) Handles tmrRotate.Tick

        tslStatus.Invalidate()
    End Sub

    Private Sub UpdateDateTimeInfo()
        Dim statusInfo As String
        Dim dfi As DateTimeFormatInfo

        ' Builds en-US formatting with user overrides off (False), so the "T" long-time pattern
        ' below looks the same on any machine, e.g. 3:05:09 PM. The date line uses the current
        ' culture instead.
        dfi = New CultureInfo("en-US", False).DateTimeFormat
        'set date/time fields
        tslDate.Text = Now.ToShortDateString()
        tslTime.Text = System.DateTime.Now.ToString("T", dfi)
        ' The year passes through getFullYear and the site through ProcessSiteNumber before
        ' display, and the district is shown as stored.
        statusInfo = "Yr: " & getFullYear(TELTANORClass.UserYear) & " Dist: " & TELTANORClass.UserDiNo & " Site: " & ProcessSiteNumber(TELTANORClass.UserSite)
        tslInfo.Text = statusInfo
    End Sub

    ''' <summary>
    ''' With onhold True, every enabled top-level control is disabled; with False, every disabled
    ''' one is enabled. Only direct children of the form are visited, and nested controls follow
    ''' their container's Enabled state.
    ''' </summary>
    Private Sub FormHolding(onhold As Boolean)
        Dim myControl As Control
        For Each myControl In Controls
            'test for control's enabling if it is different
            'than the requested value, then flip it
            'that allows user defined caption to stay intact
            If myControl.Enabled = onhold Then
                ' Any exception raised while setting Enabled is swallowed, so one control cannot
                ' stop the loop.
                Try
                    myControl.Enabled = Not onhold
                Catch ex As Exception
                    'do nothing
                End Try
            End If


        Next

        ' Releasing re-enabled every top-level control, so the mode rules are applied again to the
        ' save and clear items.
        If onhold = False Then
            SetFormMode()
        End If
    End Sub
    ''' <summary>
    ''' Runs when the form loads and again from FormHolding(False), so tslMode and _MyMode follow the
    ''' main form's ProgMode.
    ''' </summary>
    Private Sub SetFormMode()
        Dim mode As Program_Modes
        mode = EntryPoint._mainForm.ProgMode

        ' A mode other than these three changes no items and no label.
        Select Case mode
            Case Program_Modes.Inspect
                _MyMode = TELTANOREnumerations.DATA_FORM_MODE.ReadOnlyMode
                tsbSave.Enabled = False
                tsbSaveClose.Enabled = False
                tsmSave.Enabled = False
                tsmSaveClose.Enabled = False
                tslMode.Text = "Inspect"
                ToolStripSeparatorClearBar.Visible = False
                ToolStripSeparatorClearMenu.Visible = False
                tsmClear.Visible = False
                tsmClear.Enabled = False
                tsbClear.Visible = False
                tsbClear.Enabled = False
                ' set control state here
                ToggleDataControlEdit(False)

                ToolStripSeparatorClearBar.Visible = False
                ToolStripSeparatorClearMenu.Visible = False
                tsmClear.Visible = False
                tsmClear.Enabled = False
                tsbClear.Visible = False
                tsbClear.Enabled = False

            Case Program_Modes.ChangeRecord
                _MyMode = TELTANOREnumerations.DATA_FORM_MODE.EditMode
                ' The save items are turned on only with global write access; without it they keep
                ' whatever Enabled state they already had.
                If (TELTANORGlobal.GlobalWriteAccess) Then
                    tsbSave.Enabled = True
                    tsbSaveClose.Enabled = True
                    tsmSave.Enabled = True
                    tsmSaveClose.Enabled = True
                End If
                tslMode.Text = "Change"
                'set control state here
                ToggleDataControlEdit(True)
            Case Program_Modes.Add
                _MyMode = TELTANOREnumerations.DATA_FORM_MODE.AddMode
                tslMode.Text = "Add"
                If (TELTANORGlobal.GlobalWriteAccess) Then
                    tsbSave.Enabled = True
                    tsmSave.Enabled = True
                    tsbSaveClose.Enabled = True
                    tsmSaveClose.Enabled = True
                End If
                ToolStripSeparatorClearBar.Visible = True
                ToolStripSeparatorClearMenu.Visible = True
                tsmClear.Visible = True
                ' In Add mode the clear items become visible but stay disabled here.
                tsmClear.Enabled = False
                tsbClear.Visible = True
                tsbClear.Enabled = False
                ' set control state here
                ToggleDataControlEdit(True)

        End Select
    End Sub
    ''' <summary>
    ''' Called with False for Inspect and with True for ChangeRecord and Add.
    ''' </summary>
    Private Sub ToggleDataControlEdit(booEditable As Boolean)
        ' set enabled state of controls used for data display and manipulation

    End Sub
#End Region

End Class
