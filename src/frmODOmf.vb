' Runs a Windows form for one fixed asset inventory entry tied to a tree node supplied by the
' opener. On load it shows the date, time and user details in the status strip and starts two
' timers that keep that strip current. It then sets the menu and toolbar images and picks which
' save and clear commands are usable from the main form's program mode. FormHolding can lock or
' unlock the form's controls, and it reapplies the mode rules when it unlocks them.
Imports System.Globalization
Imports TELTANORSystem.ConstantsAndStructures.TELTANORGeneralDocuments
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDatabase
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetControls
Imports TELTANORSystem.OASIS_Constants
Imports TELTANORSystem.TELTANORNetDatabases.ODODatabaseTables
Imports TELTANORSystem.TELTANORNetDatabases.FASFAIDatabaseTables


Public Class frmODOmf
    Inherits Form

    ''' <summary>
    ''' Object that opened the form, stored together with the node.
    ''' </summary>
    Private _caller As Object
    Private _referenceNode As LinkNode
    ''' <summary>
    ''' Data form mode last chosen by SetFormMode from the main form's program mode.
    ''' </summary>
    Private _MyMode As DATA_FORM_MODE
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub
    ''' <summary>
    ''' Chaining to Me.New builds the designer controls before the fields are stored. Paint reads
    ''' _referenceNode.Text, so the form must be created through this constructor with a node.
    ''' </summary>
    Public Sub New(ByVal caller As Object, ByVal referenceNode As LinkNode)

        Me.New()

        Me._caller = caller
        Me._referenceNode = referenceNode

    End Sub
    ''' <summary>
    ''' The status text is filled before the timers start, so the strip is not blank until the first
    ''' tick. SetFormMode runs last, after the images and tooltips are in place.
    ''' </summary>
    Private Sub frmODOmf_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call UpdateDateTimeInfo()
        tmrStatus.Enabled = True
        tmrRotate.Enabled = True
        Call SetupMenuIcons()
        Call SetupToolbar()
        Call SetFormMode()
    End Sub
    Private Sub frmODOmf_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' The caption is rebuilt on every paint from the node's text and the current user's
        ' district number and name.
        Call CoreRoutines.SetupFormCaption(Me, "Fixed Asset Inventory - " _
            & _referenceNode.Text, TELTANORClass.UserDiNo & " - " & TELTANORClass.UserDiName, "TELTANOR/OASIS")
    End Sub
    Private Sub PrintForm()
        Call TELTANORFormPrinter.PrintForm(Me, True, True)
    End Sub
    ''' <summary>
    ''' One handler serves both the toolbar button and the menu item, so both print the same way.
    ''' </summary>
    Private Sub tsbPrintForm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbPrintForm.Click, tsmPrint.Click
        Call PrintForm()
    End Sub
    Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbClose.Click, tsmClose.Click
        Call Close()
    End Sub
    ''' <summary>
    ''' Each menu item uses the same icon name as its toolbar partner. Only the Clear tooltip names
    ''' its shortcut key here.
    ''' </summary>
    Private Sub SetupMenuIcons()

        'Setup Menu Icons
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

        ' Set and Build ToolBar
        tsbSave.ToolTipText = "Save [F9]"
        tsbSave.Image = TELTANORGlobal.GetTELTANORIcon("icoDISJ24").ToBitmap()

        tsbClose.ToolTipText = "Close [F12]"
        tsbClose.Image = TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap()

        tsbSaveClose.ToolTipText = "Save and Close [Ctrl + F9]"
        tsbSaveClose.Image = TELTANORGlobal.GetTELTANORIcon("icoFOLDERANDDISK24").ToBitmap()

        tsbPrintForm.ToolTipText = "Print this Form [F11]"
        tsbPrintForm.Image = TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap()

        ' Setup Toolbar Clear Icon
        tsbClear.ToolTipText = "Clear Fields [F4]"
        tsbClear.Image = TELTANORGlobal.GetTELTANORIcon("icoERASE24").ToBitmap()

    End Sub
    Private Sub tmrStatus_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrStatus.Tick
        UpdateDateTimeInfo()
    End Sub
    Private Sub tmrRotate_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrRotate.Tick
        tslStatus.Invalidate()
    End Sub
    Private Sub UpdateDateTimeInfo()

        ' The time uses the en-US long time pattern "T", for example 3:05:09 PM. The date above it
        ' uses the current culture.
        Dim dateinfo As DateTimeFormatInfo = New CultureInfo("en-US", False).DateTimeFormat
        Dim statusInfo As String

        tslDate.Text() = Now.ToShortDateString()
        tslTime.Text() = Date.Now.ToString("T", dateinfo)

        ' The year goes through getFullYear and the site through ProcessSiteNumber before being
        ' joined into one status line.
        statusInfo = "Yr: " & getFullYear(TELTANORClass.UserYear) & " Dist: " & TELTANORClass.UserDiNo & " Site: " & ProcessSiteNumber(TELTANORClass.UserSite)

        tslInfo.Text() = statusInfo

    End Sub
    ''' <summary>
    ''' With onhold True, each enabled control placed directly on the form is disabled. With False,
    ''' each disabled one is enabled again. Controls nested inside containers are not visited, and
    ''' any error while setting a control is ignored.
    ''' </summary>
    Private Sub FormHolding(ByVal onhold As Boolean)

        Dim c As Control

        For Each c In Controls

            ' Only controls whose state differs from the target state are changed.
            If c.Enabled = onhold Then
                Try
                    c.Enabled = Not (onhold)
                Catch
                End Try
            End If

        Next

        'set form mode
        If Not onhold Then
            ' Unlocking enables every control, so the mode rules run again to turn the
            ' mode-controlled save and clear commands back off where needed.
            Call SetFormMode()
        End If

    End Sub
    Private Sub SetFormMode()

        ' The mode is read from the main form on every call. A mode not listed leaves the buttons
        ' and _MyMode as they were.
        Select Case EntryPoint._mainForm.ProgMode

            Case Program_Modes.Inspect
                _MyMode = DATA_FORM_MODE.InspectMode

                'set database buttons
                tsbSave.Enabled = False
                tsbSaveClose.Enabled = False

                tsmSave.Enabled = False
                tsmSaveClose.Enabled = False

                ' set mode text
                tslMode.Text = "Inspect"

                'set inspect mode config
                ToolStripSeparatorClearBar.Visible = False
                ToolStripSeparatorClearMenu.Visible = False
                tsmClear.Visible = False
                tsmClear.Enabled = False
                tsbClear.Visible = False
                tsbClear.Enabled = False
                Call ToggleDataControlEdit(False)

                'modClearFields
                ToolStripSeparatorClearBar.Visible = False
                ToolStripSeparatorClearMenu.Visible = False
                tsmClear.Visible = False
                tsmClear.Enabled = False
                tsbClear.Visible = False
                tsbClear.Enabled = False

            Case Program_Modes.ChangeRecord
                _MyMode = DATA_FORM_MODE.ChangeMode

                ' Save is switched on only with write access. Without it, the save buttons keep
                ' the state they already had.
                If TELTANORGlobal.GlobalWriteAccess = True Then
                    tsbSave.Enabled = True
                    tsbSaveClose.Enabled = True

                    tsmSave.Enabled = True
                    tsmSaveClose.Enabled = True

                End If

                tslMode.Text = "Change"
                Call ToggleDataControlEdit(True)

            Case Program_Modes.Add
                _MyMode = DATA_FORM_MODE.AddMode

                ' set mode text
                tslMode.Text = "Add"
                If TELTANORGlobal.GlobalWriteAccess = True Then
                    tsbSave.Enabled = True
                    tsmSave.Enabled = True
                    tsbSaveClose.Enabled = True
                    tsmSaveClose.Enabled = True
                End If

                'setclear toolbar
                ToolStripSeparatorClearBar.Visible = True
                ToolStripSeparatorClearMenu.Visible = True
                tsmClear.Visible = True
                tsmClear.Enabled = False
                tsbClear.Visible = True
                tsbClear.Enabled = False

                Call ToggleDataControlEdit(True)

        End Select

    End Sub
    Private Sub ToggleDataControlEdit(ByVal booEditable As Boolean)

    End Sub

End Class
