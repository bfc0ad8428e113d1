Imports TELTANORSystem.DataTransform
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.TELTANORNetBase

Imports System.Globalization

''' <summary>
''' This is a fixed-asset inventory screen that shows only a notice text. Its status bar shows date,
''' time, year, district and site, and its save, clear and print items follow the program mode.
''' </summary>
Public Class frmCONCmf
#Region "Class Level Variables and Properties"

    Dim _caller As Object
    Dim _referenceNode As LinkNode
    ''' <summary>
    ''' This keeps its default value until SetFormMode assigns it for Inspect, Change or Add.
    ''' </summary>
    Dim _MyMode As DATA_FORM_MODE
#End Region
#Region "Initialization and Destruction"

    ''' <summary>
    ''' Default constructor
    ''' </summary>
    ''' <remarks>Setup the class to save caller reference</remarks>
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' The reference node is kept for the caption text and the caller for the owning object.
    ''' </summary>
    Public Sub New(caller As Object, referenceNode As LinkNode)
        ' This call is required by the designer.
        Me.New()
        ' Add any initialization after the InitializeComponent() call.
        _caller = caller
        _referenceNode = referenceNode
    End Sub
#End Region
#Region "Form Level Processing"

    Private Sub frmCONCmf_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '####################################################################################################################
        '#Description:
        '#-Setup form after loading
        '####################################################################################################################

        UpdateDateTimeInfo()
        ' tmrStatus has no Interval set, so it ticks at the Timer default of 100 ms and refreshes
        ' date, time and site info ten times a second.
        tmrStatus.Enabled = True
        ' tmrRotate ticks every 500 ms to repaint the status label.
        tmrRotate.Enabled = True

        ' These run after InitializeComponent, so their tooltips and images replace the designer
        ' values, including the save button tooltip.
        SetupMenuIcons()
        SetupToolbar()
        SetFormMode()

    End Sub
    Private Sub frmCONCmf_Paint(sender As Object, e As EventArgs) Handles Me.Paint

        ' This needs the two-argument constructor, because with the default one _referenceNode is
        ' Nothing and .Text throws. The caption is rebuilt on every repaint.
        CoreRoutines.SetupFormCaption(Me, "Fixed Asset Inventory - " & _referenceNode.Text, TELTANORClass.UserDiNo & " - " & TELTANORClass.UserDiName, "TELTANOR/OASIS")

    End Sub
    Private Sub PrintForm()
        '####################################################################################################################
        '#Description
        '#- Execute a standard form printing for this screen using the common printing class
        '####################################################################################################################

        'Call the standard form print routine which automatically puts a header and footer on the newly printed form
        TELTANORFormPrinter.PrintForm(Me, True, True)

    End Sub
    Private Sub tsbPrintForm_Click(sender As Object, e As EventArgs) Handles tsbPrintForm.Click, tsmPrint.Click
        PrintForm()
    End Sub
    Private Sub tsbClose_Click(sender As Object, e As EventArgs) Handles tsbClose.Click, tsmClose.Click
        Close()
    End Sub
#End Region
#Region "Toolbar and Menu Setup and Processing"

    Private Sub SetupMenuIcons()
        '####################################################################################################################
        '#Description
        '#- Setup menu icons for the form
        '####################################################################################################################
        tsmSave.ToolTipText = "Save"
        tsmSave.Image = TELTANORGlobal.GetTELTANORIcon("icoDISJ24").ToBitmap
        tsmSaveClose.ToolTipText = "Save and Close"
        tsmSaveClose.Image = TELTANORGlobal.GetTELTANORIcon("icoFOLDERANDDISK24").ToBitmap
        tsmPrint.ToolTipText = "Print this Form"
        tsmPrint.Image = TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap
        tsmClose.ToolTipText = "Close this Form"
        tsmClose.Image = TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap
        ' The tooltip text names F4 to match the Clear item's shortcut key.
        tsmClear.ToolTipText = "Clear Fields [F4]"
        tsmClear.Image = TELTANORGlobal.GetTELTANORIcon("icoERASE24").ToBitmap
    End Sub
    Private Sub SetupToolbar()
        '####################################################################################################################
        '#Description:
        '#- Setup the toolbar for the form
        '####################################################################################################################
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
#Region "Form Status and Information Routines"

    Private Sub tmrStatus_Tick(sender As Object, e As EventArgs) Handles tmrStatus.Tick
        '####################################################################################################################
        '#Description:
        '#- Setup the form status updates
        '####################################################################################################################
        UpdateDateTimeInfo()
    End Sub
    Private Sub tmrRotate_Tick(sender As Object, e As EventArgs) Handles tmrRotate.Tick
        '####################################################################################################################
        '#Description:
        '# - Update the status bar for rotating cursor, etc
        '####################################################################################################################
        tslStatus.Invalidate()
    End Sub
    Private Sub UpdateDateTimeInfo()
        '####################################################################################################################
        '#Description:
        '#- Update the Date and Time on the status bar
        '####################################################################################################################

        Dim myDateFormatInfo As DateTimeFormatInfo = New CultureInfo("en-US", False).DateTimeFormat
        Dim strInfo As String

        'Setup the Date and Time Updates on the Toolstrip 
        tslDate.Text = Now.ToShortDateString
        tslTime.Text = Date.Now.ToString("T", myDateFormatInfo)

        ' This is rebuilt on every tick, so a change to the user's year, district or site shows
        ' within one tick.
        strInfo = "Yr: " & GetFullYear(TELTANORClass.UserYear) & " Dist: " & TELTANORClass.UserDiNo & " Site: " & ProcessSiteNumber(TELTANORClass.UserSite)
        tslInfo.Text = strInfo

    End Sub
#End Region
#Region "Form Handling"

    ''' <summary>
    ''' Pass True to disable the form while work runs, and False to restore it and reapply the mode
    ''' rules.
    ''' </summary>
    Private Sub FormHolding(onhold As Boolean)
        '####################################################################################################################
        '#Description:
        '#Check the enable status of a control on the form before changing the status,  Prevents disabling a logic enabled control
        '###################################################################################################################

        Dim c As Control

        ' a proper way to loop through all controls of a form dynamically.

        For Each c In Me.Controls
            ' Only controls whose Enabled equals onhold are flipped. Holding disables every
            ' enabled top-level control, and releasing enables every disabled one. Items inside
            ' the tool strips, menu and status strips are not in Me.Controls, so only their parent
            ' strips change.
            If c.Enabled = onhold Then
                Try
                    ' A control that throws when toggled keeps its state, and the loop goes on to
                    ' the next control.
                    c.Enabled = Not onhold
                Catch
                End Try
            End If
        Next

        ' On release, SetFormMode runs after the blanket enabling so that the mode and
        ' write-access rules set the final state of the save and clear items.
        If onhold = False Then SetFormMode()

    End Sub
    ''' <summary>
    ''' Called at load and when a hold is released, so the mode label and save/clear states follow
    ''' the main form's ProgMode.
    ''' </summary>
    Private Sub SetFormMode()
        '####################################################################################################################
        '#Description:
        '#- Set the form mode in the program based on rules
        '####################################################################################################################

        'Verify the program mode
        Select Case EntryPoint._mainForm.ProgMode

            ''''''''''''''''''''''''''
            Case modGlobal.Program_Modes.Inspect
                '----------------------------
                'Across Program settings
                '----------------------------
                _MyMode = DATA_FORM_MODE.INSPECT_MODE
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
                'Don't allow changes in the form
                ToggleDataControlEdit(False)

                ToolStripSeparatorClearBar.Visible = False
                ToolStripSeparatorClearMenu.Visible = False
                tsmClear.Visible = False
                tsmClear.Enabled = False
                tsbClear.Visible = False
                tsbClear.Enabled = False


                ''''''''''''''''''''''''''
            Case modGlobal.Program_Modes.ChangeRecord
                _MyMode = DATA_FORM_MODE.UPDATE_MODE
                'Make sure the program has write access before enabling these controls
                If TELTANORGlobal.GlobalWriteAccess Then
                    tsbSave.Enabled = True
                    tsbSaveClose.Enabled = True
                    tsmSave.Enabled = True
                    tsmSaveClose.Enabled = True
                End If
                tslMode.Text = "Change"
                ToggleDataControlEdit(True)

                ''''''''''''''''''''''''
            Case modGlobal.Program_Modes.Add
                _MyMode = DATA_FORM_MODE.NEW_RECORD_MODE
                tslMode.Text = "Add"

                'Make sure the program has write access before enabling these controls
                If TELTANORGlobal.GlobalWriteAccess Then
                    tsbSave.Enabled = True
                    tsmSave.Enabled = True
                    tsbSaveClose.Enabled = True
                    tsmSaveClose.Enabled = True
                End If

                ' In Add mode Clear and its separators become visible, but Clear stays disabled.
                ToolStripSeparatorClearBar.Visible = True
                ToolStripSeparatorClearMenu.Visible = True
                tsmClear.Visible = True
                tsmClear.Enabled = False
                tsbClear.Visible = True
                tsbClear.Enabled = False
                ToggleDataControlEdit(True)

            ' Any other program mode leaves _MyMode, the mode label and every toolbar and menu
            ' item as they were.
            Case Else
        End Select

    End Sub
    Private Sub ToggleDataControlEdit(booEditable As Boolean)
        '####################################################################################################################
        '#Description:
        '#- Possibly use specific disable logic like ctp/cutoff RE or do business date here depending upon Inspect, AddNew, etc.
        '#- Disable any objects that should not be enabled in this routine
        '####################################################################################################################


    End Sub
#End Region
End Class
