' Runs the fixed asset inventory window, opened from a menu node whose text becomes part of the
' caption. On load it fills the status strip, starts the two timers, puts icons and tooltips on
' the menu and toolbar items, and then reads the main form's program mode. That mode selects
' inspect, change or add behaviour. It sets _MyMode, the mode label, and which save and clear
' commands are enabled or visible. FormHolding flips the enabled state of the form's direct child
' controls and, on release, reapplies the mode.
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports System.Globalization
Imports System.Windows.Forms
Imports System.Drawing.Printing
Public Class frmCATmf
#Region "Form Overloads"
   Public Sub New()

      ' This call is required by the Windows Form Designer.
      InitializeComponent()

      ' Add any initialization after the InitializeComponent() call.

   End Sub
   ''' <summary>
   ''' Me.New() runs first so the designer controls exist before the fields are stored. The Paint
   ''' handler reads _referenceNode.Text, so a form shown this way needs a non-null node.
   ''' </summary>
   Public Sub New(ByVal caller As Object,
                  ByVal referenceNode As LinkNode)
      Me.New()

      _caller = caller
      _referenceNode = referenceNode


   End Sub
#End Region

#Region "Form Variables"
   Dim _caller As Object                     'Here for future expansion
   Dim _referenceNode As LinkNode            'Node that describes parent menu
   ''' <summary>
   ''' Set only by SetFormMode. If the main form's mode matches none of its cases, this keeps its
   ''' previous value.
   ''' </summary>
   Dim _MyMode As TELTANOREnumerations.DATA_FORM_MODE
#End Region

#Region "Form Functions"

   ''' <summary>
   ''' SetFormMode comes last because the setup routines only assign images and tooltips, while
   ''' SetFormMode decides what is enabled or visible.
   ''' </summary>
   Private Sub frmCATmf_Load(sender As System.Object,
                                       e As System.EventArgs) Handles MyBase.Load

      'Set date and distric info
      UpdateDateTimeInfo()

      'Enable status timer
      tmrStatus.Enabled = True
      tmrRotate.Enabled = True
      'Set up toolbar and menu bar tooltips
      SetupMenuIcons()
      SetupToolbar()
      'Set form mode from the main form
      SetFormMode()

   End Sub
   ''' <summary>
   ''' The caption is rebuilt on every repaint, so it shows the user's current district number and
   ''' name each time the form is drawn.
   ''' </summary>
   Private Sub frmCATmf_Paint(sender As Object,
                              e As PaintEventArgs) Handles Me.Paint

      'Setup form caption
      SetupFormCaption(Me, "Fixed Asset Inventory - " & _referenceNode.Text, TELTANORClass.UserDiNo & " - " & TELTANORClass.UserDiName, "TELTANOR/OASIS")
   End Sub

   Private Sub PrintForm()
      TELTANORFormPrinter.PrintForm(Me, True, True)
   End Sub

   ''' <summary>
   ''' A single handler serves both the toolbar button and the menu item, so both print the same
   ''' way.
   ''' </summary>
   Private Sub tsbPrintForm_Click(sender As Object,
                                  e As EventArgs) Handles tsbPrintForm.Click, tsmPrint.Click
      PrintForm()
   End Sub

   Private Sub tsbClose_Click(sender As Object,
                              e As EventArgs) Handles tsbClose.Click, tsmClose.Click
      Close()
   End Sub

#Region "Icon Subroutines"

   Private Sub SetupMenuIcons()
      'Add images and tooltips to menu items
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

#End Region

   ''' <summary>
   ''' Refreshes the date, time and year/district/site fields on each tick, keeping the clock text
   ''' current.
   ''' </summary>
   Private Sub tmrStatus_Tick(sender As Object, e As EventArgs) Handles tmrStatus.Tick
      'Handles StatusStrip fields
      UpdateDateTimeInfo()

   End Sub

   ''' <summary>
   ''' Invalidating tslStatus forces that status label to redraw on every tick.
   ''' </summary>
   Private Sub tmrRotate_Tick(sender As Object, e As EventArgs) Handles tmrRotate.Tick

      'Handles status ticker
      tslStatus.Invalidate()
   End Sub

   Private Sub UpdateDateTimeInfo()
      ' An en-US culture with user overrides turned off fixes the "T" long-time pattern, so the
      ' time reads like "3:05:09 PM" whatever the machine settings are. The date line below still
      ' uses the current culture's short date.
      Dim dtfi As DateTimeFormatInfo = New CultureInfo("en-US", False).DateTimeFormat

      'Handles StatusStrip fields
      tslDate.Text = Now.ToShortDateString
      tslTime.Text = DateTime.Now.ToString("T", dtfi)
      Dim statusInfo As String = "Yr: " & getFullYear(TELTANORClass.UserYear) & " Dist: " & TELTANORClass.UserDiNo & " Site: " & ProcessSiteNumber(TELTANORClass.UserSite)
      tslInfo.Text = statusInfo
   End Sub

#End Region

#Region "Form Handling Rules"

   ''' <summary>
   ''' FormHolding(True) disables each direct child control that is enabled, and FormHolding(False)
   ''' enables each one that is disabled. Nested controls inside containers are not visited by the
   ''' loop.
   ''' </summary>
   Private Sub FormHolding(ByVal onhold As Boolean)
      For Each ctl As Control In Me.Controls
         ' Only controls not already in the target state are touched. A control that throws while
         ' being set is skipped silently.
         If ctl.Enabled = onhold Then
            Try
               ctl.Enabled = Not onhold
            Catch
            End Try
         End If
      Next

      'Set form mode to reflect current settings
      If Not onhold Then SetFormMode()

   End Sub

   ''' <summary>
   ''' Maps the main form's program mode onto this form. The save items are enabled only when
   ''' GlobalWriteAccess is true. Without write access, Change and Add modes leave them in whatever
   ''' state they already had.
   ''' </summary>
   Private Sub SetFormMode()
      Select Case EntryPoint._mainForm.ProgMode
         Case modGlobal.Program_Modes.Inspect
            'InspectMode
            _MyMode = TELTANOREnumerations.DATA_FORM_MODE.INSPECT_MODE

            'Disable read only buttons and menu items
            tsbSave.Enabled = False
            tsbSaveClose.Enabled = False
            tsmSave.Enabled = False
            tsmSaveClose.Enabled = False

            'Set status bar field
            tslMode.Text = "Inspect"

            'Lose Clear options from ToolBar and Menu
            ToolStripSeparatorClearBar.Visible = False
            ToolStripSeparatorClearMenu.Visible = False
            tsmClear.Visible = False
            tsmClear.Enabled = False
            tsbClear.Visible = False
            tsbClear.Enabled = False

            'Disable data controls
            ToggleDataControlEdit(False)

            ToolStripSeparatorClearBar.Visible = False
            ToolStripSeparatorClearMenu.Visible = False
            tsmClear.Visible = False
            tsmClear.Enabled = False
            tsbClear.Visible = False
            tsbClear.Enabled = False

         ' Change mode does not touch the clear items, so they keep their designer or earlier
         ' state.
         Case modGlobal.Program_Modes.ChangeRecord
            'ChangeRecordMode
            _MyMode = TELTANOREnumerations.DATA_FORM_MODE.CHANGE_MODE

            'Enable buttons and menu items if write access is allowed
            If TELTANORGlobal.GlobalWriteAccess Then
               tsbSave.Enabled = True
               tsbSaveClose.Enabled = True
               tsmSave.Enabled = True
               tsmSaveClose.Enabled = True
            End If

            'Set status bar field
            tslMode.Text = "Change"

            'Enable Data Controls
            ToggleDataControlEdit(True)

         ' Add mode sets the status text before applying the write-access check, unlike the change
         ' branch.
         Case modGlobal.Program_Modes.Add
            'AddMode
            _MyMode = TELTANOREnumerations.DATA_FORM_MODE.ADD_MODE

            'Set status bar field
            tslMode.Text = "Add"

            If TELTANORGlobal.GlobalWriteAccess Then
               tsbSave.Enabled = True
               tsmSave.Enabled = True
               tsbSaveClose.Enabled = True
               tsmSaveClose.Enabled = True
            End If

            'Enable Clear option for Menu and ToolBar, hide the rest
            ToolStripSeparatorClearBar.Visible = True
            ToolStripSeparatorClearMenu.Visible = True
            tsmClear.Visible = True
            tsmClear.Enabled = False
            tsbClear.Visible = True
            tsbClear.Enabled = False

            'Enable Data Controls
            ToggleDataControlEdit(True)

      End Select
   End Sub

   Private Sub ToggleDataControlEdit(ByVal booEditable As Boolean)
    End Sub


#End Region

End Class
