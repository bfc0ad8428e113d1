' Drives a form for one fixed asset inventory record, tied to a reference node that the caller
' passes in. On load it starts two timers, one refreshing the status bar clock and one repainting
' the status label, sets menu and toolbar icons and tooltips, then applies the program-wide mode.
' SetFormMode reads the main form's ProgMode and the global write flag to decide which save and
' clear commands are enabled or shown. FormHolding flips controls during a wait and then calls
' SetFormMode again to restore the mode's rules. The caption is rebuilt on every paint from the
' reference node's text.
Imports System.Globalization
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.TELTANORNetBase.TELTANORGlobal

Public Class frmDISTmf
    Private _caller As Object
    ''' <summary>
    ''' Read on every Paint for the caption; the parameterless constructor leaves it Nothing, so the
    ''' form has to be built with the two-argument constructor before it is shown.
    ''' </summary>
    Private _referenceNode As LinkNode
    ''' <summary>
    ''' Set by SetFormMode from the global program mode; it holds the enum's default value until
    ''' Load runs.
    ''' </summary>
    Private _MyMode As DATA_FORM_MODE

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal caller As Object, ByVal referenceNode As LinkNode)
        ' Chaining here makes InitializeComponent run before the caller and node fields are
        ' assigned.
        Me.New()

        _caller = caller
        _referenceNode = referenceNode
    End Sub

    Private Sub frmDISTmf_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Filling the status bar once right away keeps it from staying blank until the first timer
        ' tick.
        UpdateDateTimeInfo()
        tmrStatus.Enabled = True
        tmrRotate.Enabled = True

        SetupMenuIcons()
        SetupToolbar()
        ' Mode is applied after the icons are set up, and it decides which of those same items are
        ' enabled or visible.
        SetFormMode()
    End Sub

    Private Sub frmDISTmf_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Runs on each repaint, so the caption always shows the node's current text and the
        ' current user district values.
        SetupFormCaption(Me, "Fixed Asset Inventory" & " - " & _referenceNode.Text, UserDiNo & " - " & UserDiName, "TELTANOR/OASIS")
    End Sub

    Private Sub PrintForm()
        TELTANORFormPrinter.PrintForm(Me, True, True)
    End Sub

    Private Sub tsbPrintForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbPrintForm.Click, tsmPrint.Click
        PrintForm()
    End Sub

    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClose.Click, tsmClose.Click
        Close()
    End Sub

    Private Sub SetupMenuIcons()
        tsmSave.ToolTipText = "Save"
        tsmSave.Image = GetTELTANORIcon("icoDISJ24").ToBitmap
        tsmSaveClose.ToolTipText = "Save and Close"
        tsmSaveClose.Image = GetTELTANORIcon("icoFOLDERANDDISK24").ToBitmap
        tsmPrint.ToolTipText = "Print this Form"
        tsmPrint.Image = GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap
        tsmClose.ToolTipText = "Close this Form"
        tsmClose.Image = GetTELTANORIcon("icoEXITS24").ToBitmap
        tsmClear.ToolTipText = "Clear Fields [F4]"
        tsmClear.Image = GetTELTANORIcon("icoERASE24").ToBitmap
    End Sub

    Private Sub SetupToolbar()
        tsbSave.ToolTipText = "Save [F9]"
        tsbSave.Image = GetTELTANORIcon("icoDISJ24").ToBitmap
        tsbClose.ToolTipText = "Close [F12]"
        tsbClose.Image = GetTELTANORIcon("icoEXITS24").ToBitmap
        tsbSaveClose.ToolTipText = "Save and Close [Ctrl + F9]"
        tsbSaveClose.Image = GetTELTANORIcon("icoFOLDERANDDISK24").ToBitmap
        tsbPrintForm.ToolTipText = "Print this Form [F11]"
        tsbPrintForm.Image = GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap
        tsbClear.ToolTipText = "Clear Fields [F4]"
        tsbClear.Image = GetTELTANORIcon("icoERASE24").ToBitmap
    End Sub

    Private Sub tmrStatus_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrStatus.Tick
        UpdateDateTimeInfo()
    End Sub

    Private Sub tmrRotate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrRotate.Tick
        tslStatus.Invalidate()
    End Sub

    Private Sub UpdateDateTimeInfo()
        Dim strMisc As String
        ' A fixed en-US format makes the "T" time pattern look the same on any machine culture,
        ' while the date above uses the current culture.
        Dim dfi As DateTimeFormatInfo = New System.Globalization.CultureInfo("en-US", False).DateTimeFormat

        tslDate.Text = Now.ToShortDateString
        tslTime.Text = Date.Now.ToString("T", dfi)
        ' Built from global user values on each tick, so a change of year, district or site shows
        ' within one timer interval.
        strMisc = "Yr: " & getFullYear(UserYear) & " Dist: " & UserDiNo & " Site: " & ProcessSiteNumber(UserSite)
        tslInfo.Text = strMisc
    End Sub

    ''' <summary>
    ''' Only direct children of the form are touched, and nested controls follow their container;
    ''' the empty Catch lets the loop go on if one control refuses the change.
    ''' </summary>
    Private Sub FormHolding(ByVal onhold As Boolean)
        Dim ctl As Control
        For Each ctl In Me.Controls
            ' Only controls whose state equals onhold are flipped. For example, with onhold True
            ' an already disabled control is left alone.
            If ctl.Enabled = onhold Then
                Try
                    ctl.Enabled = Not onhold
                Catch
                End Try
            End If
        Next
        ' Re-enabling every control also turns the save buttons back on, even in Inspect mode, so
        ' the mode rules are applied again afterwards.
        If onhold = False Then
            'reenable our form stuff (like toolbar, menus)
            SetFormMode()
        End If
    End Sub

    Private Sub SetFormMode()
        ' Any mode other than these three leaves all commands as the designer set them.
        Select Case EntryPoint._mainForm.ProgMode
            Case Program_Modes.Inspect
                _MyMode = DATA_FORM_MODE.INSPECT_RECORD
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
                ' Inspect turns off every save and clear command, whatever the write access.
                ToggleDataControlEdit(False)
                ToolStripSeparatorClearBar.Visible = False
                ToolStripSeparatorClearMenu.Visible = False
                tsmClear.Visible = False
                tsmClear.Enabled = False
                tsbClear.Visible = False
                tsbClear.Enabled = False

            Case Program_Modes.ChangeRecord
                _MyMode = DATA_FORM_MODE.CHANGE_RECORD
                'Must have Change mode to enable save functions
                If GlobalWriteAccess = True Then
                    tsbSave.Enabled = True
                    tsbSaveClose.Enabled = True
                    tsmSave.Enabled = True
                    tsmSaveClose.Enabled = True
                End If
                tslMode.Text = "Change"
                ToggleDataControlEdit(True)

            Case Program_Modes.Add
                _MyMode = DATA_FORM_MODE.ADD_RECORD
                tslMode.Text = "Add"
                'Must have Change mode to enable save functions
                If GlobalWriteAccess = True Then
                    tsbSave.Enabled = True
                    tsmSave.Enabled = True
                    tsbSaveClose.Enabled = True
                    tsmSaveClose.Enabled = True
                End If
                ToolStripSeparatorClearBar.Visible = True
                ToolStripSeparatorClearMenu.Visible = True
                tsmClear.Visible = True
                ' In Add mode the Clear command is shown but starts disabled.
                tsmClear.Enabled = False
                tsbClear.Visible = True
                tsbClear.Enabled = False
                ToggleDataControlEdit(True)
        End Select

    End Sub

    ''' <summary>
    ''' Receives True for Change and Add modes and False for Inspect.
    ''' </summary>
    Private Sub ToggleDataControlEdit(ByVal booEditable As Boolean)
    End Sub

End Class
