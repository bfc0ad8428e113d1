' Drives a fixed asset inventory window: it sets toolbar and menu icons and tooltips, keeps a
' status bar with date, time and user context current, and turns save and clear commands on or off
' according to the main form's program mode. Load runs the setup in order and applies the mode
' last, so the mode rules have the final say over command state. The caption comes from the
' reference node given to the second constructor. FormHolding locks the form's controls and, on
' release, runs the mode rules again.
Imports TELTANORSystem.TELTANORNetWorkAssets
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetControls
Imports System.Globalization

Public Class frmDISPmf

    Private _caller As Object
    ''' <summary>
    ''' The node's Text is read on every repaint to build the caption.
    ''' </summary>
    Private _referenceNode As LinkNode
    ''' <summary>
    ''' Holds the Inspect, Change or Add mode, and is set only by SetFormMode.
    ''' </summary>
    Private _MyMode As TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.DATA_FORM_MODE

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Chains to the designer constructor so that all controls exist before caller and node are
    ''' stored.
    ''' </summary>
    Public Sub New(ByVal caller As Object, ByVal referenceNode As LinkNode)

        ' This call is required by the Windows Form Designer.
        MyClass.New()

        _caller = caller
        _referenceNode = referenceNode

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' The status text is filled before the timers start, so the bar is never blank while the form
    ''' waits for the first tick.
    ''' </summary>
    Private Sub frmDISPmf_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        UpdateDateTimeInfo()
        tmrStatus.Enabled = True
        tmrRotate.Enabled = True
        SetupMenuIcons()
        SetupToolbar()
        ' This runs after icon setup so mode-based enabling and hiding is the last step that
        ' touches the commands.
        SetFormMode()
    End Sub

    Private Sub frmDISPmf_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' The caption is rebuilt on every paint, so changes to the node text or the user's
        ' district show on the next redraw.
        SetupFormCaption(Me, "Fixed Asset Inventory - " & _referenceNode.Text, UserDiNo & " - " & UserDiName, "TELTANOR/OASIS")
    End Sub
    Private Sub PrintForm()

        TELTANORFormPrinter.PrintForm(Me, True, True)

    End Sub
    ''' <summary>
    ''' One handler serves both the toolbar button and the menu item, and the close handler below
    ''' works the same way.
    ''' </summary>
    Private Sub tsbPrintForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbPrintForm.Click, tsmPrint.Click

        PrintForm()

    End Sub
    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click, tsmClose.Click

        Close()

    End Sub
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

    Private Sub tmrStatus_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrStatus.Tick

        UpdateDateTimeInfo()

    End Sub
    ''' <summary>
    ''' This timer only forces the status label to redraw and changes no state.
    ''' </summary>
    Private Sub tmrRotate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrRotate.Tick

        tslStatus.Invalidate()


    End Sub
    Private Sub UpdateDateTimeInfo()

        Dim txtTempString As String
        ' The culture is fixed to en-US with user overrides off, so the "T" time pattern is always
        ' the US long time form, such as 3:05:09 PM. The date on the next line uses the machine's
        ' current culture.
        Dim MyDateTimeFormatInfo As DateTimeFormatInfo = New CultureInfo("en-US", False).DateTimeFormat

        tslDate.Text = Now.ToShortDateString
        tslTime.Text = DateTime.Now.ToString("T", MyDateTimeFormatInfo)

        txtTempString = "Yr: " & getFullYear(UserYear) & " Dist: " & UserDiNo & " Site: " & ProcessSiteNumber(UserSite)
        tslInfo.Text = txtTempString

    End Sub
    ''' <summary>
    ''' Only direct children of the form are flipped, and only those whose Enabled equals onhold.
    ''' When onhold is False, every disabled child is re-enabled, including any that were off before
    ''' the hold, and errors from setting Enabled are ignored.
    ''' </summary>
    Private Sub FormHolding(ByVal onhold As Boolean)

        Dim mycontrol As Control

        For Each mycontrol In Me.Controls
            If mycontrol.Enabled = onhold Then
                Try
                    mycontrol.Enabled = Not onhold
                Catch
                End Try
            End If
        Next

        ' Running the mode rules again after release restores the command state for the current
        ' mode.
        If onhold = False Then SetFormMode()

    End Sub
    Private Sub SetFormMode()

        ' The mode is read from the main form each time; a mode other than the three handled
        ' leaves every command as it was.
        Select Case EntryPoint._mainForm.ProgMode
            Case Program_Modes.Inspect
                Me._MyMode = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.DATA_FORM_MODE.INSPECT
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
                ToggleDataControlEdit(False)
                ToolStripSeparatorClearBar.Visible = False
                ToolStripSeparatorClearMenu.Visible = False
                tsmClear.Visible = False
                tsmClear.Enabled = False
                tsbClear.Visible = False
                tsbClear.Enabled = False
            Case Program_Modes.ChangeRecord
                Me._MyMode = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.DATA_FORM_MODE.CHANGE
                ' Save commands are enabled only with write access; otherwise they keep their
                ' current state.
                If GlobalWriteAccess = True Then
                    tsbSave.Enabled = True
                    tsbSaveClose.Enabled = True
                    tsmSave.Enabled = True
                    tsmSaveClose.Enabled = True
                End If
                tslMode.Text = "Change"
                ToggleDataControlEdit(True)
            Case Program_Modes.Add
                Me._MyMode = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.DATA_FORM_MODE.ADD
                tslMode.Text = "Add"
                If GlobalWriteAccess = True Then
                    tsbSave.Enabled = True
                    tsmSave.Enabled = True
                    tsbSaveClose.Enabled = True
                    tsmSaveClose.Enabled = True
                End If
                ToolStripSeparatorClearBar.Visible = True
                ToolStripSeparatorClearMenu.Visible = True
                tsmClear.Visible = True
                ' In Add mode, Clear is shown but left disabled.
                tsmClear.Enabled = False
                tsbClear.Visible = True
                tsbClear.Enabled = False
                ToggleDataControlEdit(True)
        End Select


    End Sub
    Private Sub ToggleDataControlEdit(ByVal booEditable As Boolean)

    End Sub
End Class
