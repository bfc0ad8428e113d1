' Shows a record form tied to a LinkNode, with its caption, toolbar and status bar built around
' the current user's year, district and site. On load it fills the status bar, starts two timers
' and sets toolbar and menu icons. It then applies the main form's program mode, and Save items
' are turned on only when global write access is granted. Paint rebuilds the caption from the
' node's Text, and the print and close commands are each wired to both a toolbar button and a menu
' item.
Imports System.Globalization
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.TELTANORNetBase

Public Class frmATYPmf
    Private _caller As Object
    ''' <summary>
    ''' Its Text is put into the caption on every Paint, so the form must be built with the
    ''' two-argument constructor.
    ''' </summary>
    Private _referenceNode As LinkNode
    ''' <summary>
    ''' Set only by SetFormMode, and left as it was when the program mode matches no case.
    ''' </summary>
    Private _MyMode As DATA_FORM_MODE

#Region "Form Initilization (frmATYP.vb)"
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(caller As Object, referenceNode As LinkNode)
        ' Runs InitializeComponent first, so the designer controls exist before the fields are
        ' assigned.
        Me.New()
        _caller = caller
        _referenceNode = referenceNode
    End Sub
#End Region

#Region "Form Events"
    Private Sub frmATYPmf_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Build timer and icons.
        UpdateDateTimeInfo()

        tmrStatus.Enabled = True
        tmrRotate.Enabled = True

        ' Set up icons on top of the form.
        SetupMenuIcons()
        SetupToolbar()
        ' Runs after the icon setup so mode-specific Enabled and Visible values are the last ones
        ' applied.
        SetFormMode()
      
    End Sub
    ''' <summary>
    ''' Runs on every repaint, so the caption follows any later change to the node's Text or the
    ''' user globals.
    ''' </summary>
    Private Sub frmATYPmf_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        ' Set up caption
        CoreRoutines.SetupFormCaption(Me, "Fixed Asset Inventory - " & _referenceNode.Text, TELTANORClass.UserDiNo & " - " & TELTANORClass.UserDiName, "TELTANOR/OASIS")
    End Sub
#End Region

#Region "File Menu Subs"
Private Sub PrintForm()
   TELTANORFormPrinter.PrintForm(Me, True, True)
End Sub
''' <summary>
''' Handles both the toolbar button and the menu item, so both print the same way.
''' </summary>
Private Sub tsbPrintForm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbPrintForm.Click, tsmPrint.Click
   PrintForm()
End Sub
Private Sub tsbClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsbClose.Click, tsmClose.Click
   Close()
End Sub
#End Region

#Region "Form Appearance Subs"
    ' Menu Icons
    Private Sub SetupMenuIcons()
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

#Region "Form Status Bar Subs"
    Private Sub tmrStatus_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrStatus.Tick
        ' Update status bar date and time from system date and time.
        UpdateDateTimeInfo()
    End Sub
    Private Sub tmrRotate_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrRotate.Tick
        ' Forces tslStatus to redraw on each tmrRotate tick.
        tslStatus.Invalidate()
    End Sub
    Private Sub UpdateDateTimeInfo()
        ' Passing False ignores user overrides of the en-US settings, so the time format stays
        ' fixed on every machine.
        Dim DateAndTimeInfo2 As DateTimeFormatInfo = New CultureInfo("en-US", False).DateTimeFormat
        Dim strInfo As String

        ' Date...
        tslDate.Text = Now.ToShortDateString
        ' Time...
        tslTime.Text = System.DateTime.Now.ToString("T", DateAndTimeInfo2)
        ' System Admin Info...
        strInfo = "Yr: " & getFullYear(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear) & _
             " Dist: " & TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo & _
              " Site: " & ProcessSiteNumber(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite)
        tslInfo.Text = strInfo

    End Sub
#End Region

#Region "Form Mode and Access Rights"
''' <summary>
''' Passing True disables the enabled top-level controls, and passing False re-enables them and then
''' reapplies the mode rules.
''' </summary>
Private Sub FormHolding(ByVal onhold As Boolean)
   Dim con As Control
   ' Me.Controls holds only direct children, so nested controls follow their container's state.
   For Each con In Me.Controls
      ' Only controls still in the opposite state are changed, and any exception from setting
      ' Enabled is ignored.
      If con.Enabled = onhold Then
         Try
            con.Enabled = Not onhold
         Catch
            ' do nothing
         End Try
      End If
   Next
   ' A blanket re-enable would turn on controls the current mode keeps off, so the mode is
   ' reapplied afterward.
   If onhold = False Then
      SetFormMode()
   End If
End Sub
Private Sub SetFormMode()
   ' Reads the mode from the main form, so this form has no mode of its own until this runs.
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

         ' Do Data Control
         ToggleDataControlEdit(False)
         ToolStripSeparatorClearBar.Visible = False
         ToolStripSeparatorClearMenu.Visible = False
         tsmClear.Visible = False
         tsmClear.Enabled = False
         tsbClear.Visible = False
         tsbClear.Enabled = False
      Case Program_Modes.ChangeRecord
         _MyMode = DATA_FORM_MODE.CHANGE_RECORD
         ' Without write access the Save items keep whatever state they already had.
         If TELTANORGlobal.GlobalWriteAccess = True Then
            tsbSave.Enabled = True
            tsbSaveClose.Enabled = True
            tsmSave.Enabled = True
            tsmSaveClose.Enabled = True
         End If
         tslMode.Text = "Change"

         ' Do Data Control
         ToggleDataControlEdit(True)
      Case Program_Modes.Add
         _MyMode = DATA_FORM_MODE.ADD_RECORD
         tslMode.Text = "Add"
         If TELTANORGlobal.GlobalWriteAccess = True Then
            tsbSave.Enabled = True
            tsmSave.Enabled = True
            tsbSaveClose.Enabled = True
            tsmSaveClose.Enabled = True
         End If
         ' In Add mode the Clear items and their separators are shown but left disabled.
         ToolStripSeparatorClearBar.Visible = True
         ToolStripSeparatorClearMenu.Visible = True
         tsmClear.Visible = True
         tsmClear.Enabled = False
         tsbClear.Visible = True
         tsbClear.Enabled = False

         ' Do Data Control
         ToggleDataControlEdit(True)
      Case Else
         ' nothing
   End Select
End Sub
Private Sub ToggleDataControlEdit(ByVal booEditable As Boolean)
End Sub
#End Region
End Class
