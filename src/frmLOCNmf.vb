Imports System.Globalization
Imports Microsoft.VisualBasic.DateAndTime
Imports TELTANOR.TELTANORLib.Windows.UI
Imports TELTANORSystem
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.TELTANORNetBase

Public Class frmLOCNmf

  Dim _caller As Object
  Dim _referenceNode As LinkNode
  Private _MyMode As TELTANOREnumerations.DATA_FORM_MODE

#Region "Instantiation"

  Public Sub New()
    InitializeComponent()
  End Sub

  Public Sub New(caller As Object, referenceNode As LinkNode)
    ' Chains to the parameterless constructor so the designer controls exist before the fields are
    ' set.
    Me.New()
    Me._caller = caller
    Me._referenceNode = referenceNode
  End Sub

#End Region

#Region "Form Events"

  Private Sub frmLOCNmf_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

    ' The labels are filled once before the timers start, so they are not blank until the first
    ' tick.
    UpdateDateTimeInfo()
    tmrStatus.Enabled = True
    tmrRotate.Enabled = True

    SetupMenuIcons()
    SetupToolbar()
    SetFormMode()
  End Sub

  ''' <summary>
  ''' Runs on every repaint and reads _referenceNode.Text, so the form needs the two-argument
  ''' constructor; the parameterless one leaves the node as Nothing.
  ''' </summary>
  Private Sub frmLOCNmf_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles Me.Paint
    ' Setup form caption
    CoreRoutines.SetupFormCaption(Me, "Fixed Asset Inventory - " & _referenceNode.Text, TELTANORClass.UserDiNo & " - " & TELTANORClass.UserDiName, "TELTANOR/OASIS")
  End Sub

#End Region

#Region "Form Toolbar and Menu Routines"

  Private Sub PrintForm()
    TELTANORFormPrinter.PrintForm(Me, True, True)
  End Sub

  Private Sub tsbPrintForm_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbPrintForm.Click, tsmPrint.Click
    PrintForm()
  End Sub

  Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsbClose.Click, tsmClose.Click
    Close()
  End Sub

  Private Sub SetupMenuIcons()
    ' Update ToolTipText and Menu Image.
    tsmSave.ToolTipText = "Save"
    tsmSave.Image = TELTANORGlobal.GetTELTANORIcon("icoDISJ24").ToBitmap

    tsmSaveClose.ToolTipText = "Save and Close"
    tsmSaveClose.Image = TELTANORGlobal.GetTELTANORIcon("icoFOLDERANDDISK24").ToBitmap

    tsmPrint.ToolTipText = "Print this Form"
    tsmPrint.Image = TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap

    tsmClose.ToolTipText = "Close this Form"
    tsmClose.Image = TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap

    tsmClear.ToolTipText = "Clear Fields [F4]"
    tsmClear.Image = TELTANORGlobal.GetTELTANORIcon("icoERASE24").ToBitmap
  End Sub

  Private Sub SetupToolbar()
    ' Update ToolTipText and Button Image.
    tsbSave.ToolTipText = "Save [F9]"
    tsbSave.Image = TELTANORGlobal.GetTELTANORIcon("icoDISJ24").ToBitmap

    tsbClose.ToolTipText = "Close [F12]"
    tsbClose.Image = TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap

    tsbSaveClose.ToolTipText = "Save and Close [Ctrl + F9]"
    tsbSaveClose.Image = TELTANORGlobal.GetTELTANORIcon("icoFOLDERANDDISK24").ToBitmap

    tsbPrintForm.ToolTipText = "Print this Form [F11]"
    tsbPrintForm.Image = TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap

    tsbClear.ToolTipText = "Clear Fields [F4]"
    tsbClear.Image = TELTANORGlobal.GetTELTANORIcon("icoERASE24").ToBitmap
  End Sub

#End Region

#Region "Status and Clock Timers and Functions"

#Region "Timer Events"

  ''' <summary>
  ''' The designer sets no interval for tmrStatus, so it uses the Timer default of 100 ms and
  ''' rebuilds the date, time and info text about ten times a second.
  ''' </summary>
  Private Sub tmrStatus_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrStatus.Tick
    UpdateDateTimeInfo()
  End Sub

  ''' <summary>
  ''' This ticks every 500 ms, as set in the designer, and forces the status label to repaint.
  ''' </summary>
  Private Sub tmrRotate_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrRotate.Tick
    tslStatus.Invalidate()
  End Sub

#End Region

#Region "Custom Procedures and Functions"

  Private Sub UpdateDateTimeInfo()
    Dim dateTimeInfo As DateTimeFormatInfo = New CultureInfo("en-US", False).DateTimeFormat
    Dim coreInfo As String

    ' The date follows the current culture.
    tslDate.Text = Now.ToShortDateString
    tslTime.Text = DateTime.Now.ToString("T", dateTimeInfo)

    ' Update Information strip.
    coreInfo = "Yr: " & getFullYear(TELTANORClass.UserYear) & " " & "Dist: " & TELTANORClass.UserDiNo & " " & "Site: " & ProcessSiteNumber(TELTANORClass.UserSite)
    tslInfo.Text = coreInfo
  End Sub

  Private Sub FormHolding(ByVal onhold As Boolean)
    Dim ctlControl As Control

    'Enable or disable all controls based on parameter.
    For Each ctlControl In Controls
      ' Only controls not already in the target state are flipped; onhold True disables enabled
      ' controls and onhold False re-enables disabled ones.
      If ctlControl.Enabled = onhold Then
        Try
          ' A top-level control that rejects the change is skipped and the loop goes on; child
          ' controls follow their container.
          ctlControl.Enabled = Not onhold
        Catch
          Continue For
        End Try
      End If
    Next

    'Important to return to original mode.
    If Not onhold Then SetFormMode()
  End Sub

  Private Sub SetFormMode()
    ' There is no Case Else, so any other program mode leaves _MyMode and every command state
    ' unchanged.
    Select Case EntryPoint._mainForm.ProgMode
      Case Program_Modes.Inspect
        _MyMode = TELTANOREnumerations.DATA_FORM_MODE.MODE_INSPECT
        tsbSave.Enabled = False           ' Disable button in the toolbar.
        tsbSaveClose.Enabled = False      ' Disable button in the toolbar.
        tsmSave.Enabled = False           ' Disable Save menu item.
        tsmSaveClose.Enabled = False      ' Disable Save & Close menu item.

        tslMode.Text = "Inspect"          ' Indicate the current form status.
        ToolStripSeparatorClearBar.Visible = False
        ToolStripSeparatorClearMenu.Visible = False
        tsmClear.Visible = False          ' Do not allow for clearing of fields.
        tsmClear.Enabled = False          ' Do not allow for clearing of fields.
        tsbClear.Visible = False          ' Do not allow for clearing of fields.
        tsbClear.Enabled = False          ' Do not allow for clearing of fields.

        ToggleDataControlEdit(False)      ' Disable edit on form controls.

        ToolStripSeparatorClearBar.Visible = False
        ToolStripSeparatorClearMenu.Visible = False
        tsmClear.Visible = False          ' Do not allow for clearing of fields.
        tsmClear.Enabled = False          ' Do not allow for clearing of fields.
        tsbClear.Visible = False          ' Do not allow for clearing of fields.
        tsbClear.Enabled = False          ' Do not allow for clearing of fields.

      ' Change mode leaves the Clear items and separators as an earlier mode set them.
      Case Program_Modes.ChangeRecord
        _MyMode = TELTANOREnumerations.DATA_FORM_MODE.MODE_CHANGE
        ' Without global write access, the save commands keep whatever enabled state they already
        ' had.
        If TELTANORGlobal.GlobalWriteAccess Then
          tsbSave.Enabled = True            ' Enable button in the toolbar.
          tsbSaveClose.Enabled = True       ' Enable button in the toolbar.
          tsmSave.Enabled = True            ' Enable Save menu item.
          tsmSaveClose.Enabled = True       ' Enable Save & Close menu item.
        End If

        tslMode.Text = "Change"           ' Indicate the current form status.
        ToggleDataControlEdit(True)       ' Enable edit on form controls.

      Case Program_Modes.Add
        _MyMode = TELTANOREnumerations.DATA_FORM_MODE.MODE_ADD
        tslMode.Text = "Add"              ' Indicate the current form status.
        If TELTANORGlobal.GlobalWriteAccess Then
          tsbSave.Enabled = True            ' Enable button in the toolbar.
          tsmSave.Enabled = True            ' Enable Save menu item.
          tsbSaveClose.Enabled = True       ' Enable button in the toolbar.
          tsmSaveClose.Enabled = True       ' Enable Save & Close menu item.
        End If
        ToolStripSeparatorClearBar.Visible = True
        ToolStripSeparatorClearMenu.Visible = True
        tsmClear.Visible = True           ' Show the option to clear fields.
        ' In Add mode, Clear is shown but stays disabled.
        tsmClear.Enabled = False
        tsbClear.Visible = True           ' Show the option to clear fields.
        tsbClear.Enabled = False
        ToggleDataControlEdit(True)       ' Enable edit on form controls.
    End Select
  End Sub

  Private Sub ToggleDataControlEdit(ByVal booEditable As Boolean)
  End Sub

#End Region

#End Region

End Class
