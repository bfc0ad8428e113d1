' Runs a fixed asset inventory window for one reference node. On load it refreshes the status bar,
' starts its timers, gives the menu items and toolbar buttons their icons and tooltips, and then
' applies the current program mode. That mode comes from the main form. Together with the global
' write access flag, it decides which save and clear commands are usable. FormHolding blocks and
' unblocks the form's controls, and it reapplies the mode when it releases them.
Imports Microsoft.VisualBasic.DateAndTime
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.TELTANORNetBase.TELTANORGlobal
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports System.Globalization
Imports TELTANORSystem.TELTANORNetBase
Public Class frmROOMmf

    Private _caller As Object
    ''' <summary>
    ''' The node's Text is appended to the window caption on every paint.
    ''' </summary>
    Private _referenceNode As LinkNode
    ''' <summary>
    ''' Set by SetFormMode to mirror the main form's program mode.
    ''' </summary>
    Private _MyMode As DATA_FORM_MODE

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Chains to New() so the designer's controls exist before the caller and node are stored.
    ''' </summary>
    Public Sub New(ByVal caller As Object, ByVal referenceNode As LinkNode)

        ' This call is required by the designer.
        Me.New()

        ' Add any initialization after the InitializeComponent() call.
        _caller = caller
        _referenceNode = referenceNode

    End Sub

    ''' <summary>
    ''' SetFormMode runs last, after the menu and toolbar have their icons, so its enabled and
    ''' visible settings are the final state when the form appears.
    ''' </summary>
    Private Sub frmROOMmf_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call UpdateDateTimeInfo()
        tmrStatus.Enabled = True
        tmrRotate.Enabled = True
        Call SetupMenuIcons()
        Call SetupToolbar()
        Call SetFormMode()

    End Sub

    ''' <summary>
    ''' The caption is rebuilt on each paint, so it follows any change to the node text or the
    ''' user's district.
    ''' </summary>
    Private Sub frmROOMmf_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        Call CoreRoutines.SetupFormCaption(Me, "Fixed Asset Inventory - " & _referenceNode.Text, UserDiNo & " - " & UserDiName, "TELTANOR/OASIS")

    End Sub

    Private Sub PrintForm()

        Call TELTANORFormPrinter.PrintForm(Me, True, True)
    End Sub

    ''' <summary>
    ''' One handler serves both the toolbar button and the menu item, so both print the same way.
    ''' </summary>
    Private Sub tsbPrintForm_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbPrintForm.Click, tsmPrint.Click

        Call PrintForm()
    End Sub

    Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbClose.Click, tsmClose.Click

        Call Close()
    End Sub

    ''' <summary>
    ''' The menu items use the same icon keys as the matching toolbar buttons, so each command looks
    ''' the same in both places.
    ''' </summary>
    Private Sub SetupMenuIcons()

        With tsmSave
            .ToolTipText = "Save"
            .Image = GetTELTANORIcon("icoDISJ24").ToBitmap
        End With

        With tsmSaveClose
            .ToolTipText = "Save and Close"
            .Image = GetTELTANORIcon("icoFOLDERANDDISK24").ToBitmap
        End With

        With tsmPrint
            .ToolTipText = "Print this Form"
            .Image = GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap
        End With

        With tsmClose
            .ToolTipText = "Close this Form"
            .Image = GetTELTANORIcon("icoEXITS24").ToBitmap
        End With

        With tsmClear
            .ToolTipText = "Clear Fields [F4]"
            .Image = GetTELTANORIcon("icoERASE24").ToBitmap
        End With

    End Sub

    Private Sub SetupToolbar()

        With tsbSave
            .ToolTipText = "Save [F9]"
            .Image = GetTELTANORIcon("icoDISJ24").ToBitmap
        End With

        With tsbClose
            .ToolTipText = "Close [F12]"
            .Image = GetTELTANORIcon("icoEXITS24").ToBitmap
        End With

        With tsbSaveClose
            .ToolTipText = "Save and Close [Ctrl + F9]"
            .Image = GetTELTANORIcon("icoFOLDERANDDISK24").ToBitmap
        End With

        With tsbPrintForm
            .ToolTipText = "Print this Form [F11]"
            .Image = GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap
        End With

        With tsbClear
            .ToolTipText = "Clear Fields [F4]"
            .Image = GetTELTANORIcon("icoERASE24").ToBitmap
        End With

    End Sub

    Private Sub tmrStatus_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrStatus.Tick
        Call UpdateDateTimeInfo()

    End Sub

    ''' <summary>
    ''' Only forces tslStatus to redraw on each tick; what appears depends on how that label paints.
    ''' </summary>
    Private Sub tmrRotate_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrRotate.Tick
        tslStatus.Invalidate()

    End Sub

    Private Sub UpdateDateTimeInfo()

        ' The en-US culture with user overrides off fixes the "T" pattern to h:mm:ss tt, so
        ' 13:05:07 shows as 1:05:07 PM on any machine; the date line still uses the current
        ' culture.
        Dim DTFormat As DateTimeFormatInfo = New CultureInfo("en-US", False).DateTimeFormat
        Dim Temp As String

        tslDate.Text = Now.ToShortDateString
        tslTime.Text = Date.Now.ToString("T", DTFormat)
        Temp = "Yr: " & getFullYear(UserYear) & " Dist: " & UserDiNo & " Site: " & ProcessSiteNumber(UserSite)
        tslInfo.Text = Temp

    End Sub

    ''' <summary>
    ''' Passing True disables every direct child control that is enabled; passing False enables
    ''' every one that is disabled. Nested controls are left as they are.
    ''' </summary>
    Private Sub FormHolding(ByVal onhold As Boolean)

        Dim ctl As Control

        For Each ctl In Me.Controls
            ' Only controls not already in the target state are changed.
            If ctl.Enabled = onhold Then
                ' Errors from a single control are swallowed so the loop goes on to the rest.
                Try
                    ctl.Enabled = Not onhold
                Catch
                End Try
            End If
        Next
        ' The blanket re-enable ignores the mode, so the mode-based states are applied again
        ' afterwards.
        If onhold = False Then Call SetFormMode()
    End Sub

    Private Sub SetFormMode()

        Select Case EntryPoint._mainForm.ProgMode

            Case Program_Modes.Inspect
                _MyMode = DATA_FORM_MODE.INSPECT

                ' Inspect mode turns off both save commands and hides Clear along with its
                ' separators.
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

                Call ToggleDataControlEdit(False)

                ToolStripSeparatorClearBar.Visible = False
                ToolStripSeparatorClearMenu.Visible = False
                tsmClear.Visible = False
                tsmClear.Enabled = False
                tsbClear.Visible = False
                tsbClear.Enabled = False

            Case Program_Modes.ChangeRecord
                _MyMode = DATA_FORM_MODE.CHANGE
                ' Save commands are enabled only with write access; otherwise they keep whatever
                ' state they already had.
                If GlobalWriteAccess Then

                    tsbSave.Enabled = True
                    tsbSaveClose.Enabled = True
                    tsmSave.Enabled = True
                    tsmSaveClose.Enabled = True

                End If

                ' Change mode does not touch the Clear items, so they keep their earlier
                ' visibility.
                tslMode.Text = "Change"

                Call ToggleDataControlEdit(True)

            Case Program_Modes.Add
                _MyMode = DATA_FORM_MODE.ADD
                tslMode.Text = "Add"

                If GlobalWriteAccess Then
                    tsbSave.Enabled = True
                    tsmSave.Enabled = True
                    tsbSaveClose.Enabled = True
                    tsmSaveClose.Enabled = True
                End If

                ToolStripSeparatorClearBar.Visible = True
                ToolStripSeparatorClearMenu.Visible = True
                tsmClear.Visible = True
                ' Clear is shown but starts disabled in Add mode, and nothing in this form enables
                ' it.
                tsmClear.Enabled = False
                tsbClear.Visible = True
                tsbClear.Enabled = False
                Call ToggleDataControlEdit(True)

        End Select

    End Sub

    Private Sub ToggleDataControlEdit(ByVal booEditable As Boolean)

    End Sub

End Class
