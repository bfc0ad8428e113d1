Imports System.Windows.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCATmf
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCATmf))
        Me.txtTemp = New System.Windows.Forms.TextBox()
        Me.stStatus = New System.Windows.Forms.StatusStrip()
        Me.tslDate = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tslTime = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tslInfo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbSave = New System.Windows.Forms.ToolStripButton()
        Me.tsbSaveClose = New System.Windows.Forms.ToolStripButton()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbClear = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparatorClearBar = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbPrintForm = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuMain = New System.Windows.Forms.MenuStrip()
        Me.tsmFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmSaveClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparatorClearMenu = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmClear = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.ssMessage = New System.Windows.Forms.StatusStrip()
        Me.tslStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tslMode = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tmrStatus = New System.Windows.Forms.Timer(Me.components)
        Me.tmrRotate = New System.Windows.Forms.Timer(Me.components)
        Me.stStatus.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.mnuMain.SuspendLayout()
        Me.ssMessage.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtTemp
        '
        Me.txtTemp.BackColor = System.Drawing.SystemColors.Control
        Me.txtTemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTemp.Location = New System.Drawing.Point(185, 131)
        Me.txtTemp.Name = "txtTemp"
        Me.txtTemp.Size = New System.Drawing.Size(322, 29)
        Me.txtTemp.TabIndex = 9
        Me.txtTemp.Text = "This functionality is coming soon."
        '
        'stStatus
        '
        Me.stStatus.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.stStatus.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslDate, Me.tslTime, Me.tslInfo})
        Me.stStatus.Location = New System.Drawing.Point(0, 421)
        Me.stStatus.Name = "stStatus"
        Me.stStatus.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.stStatus.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.stStatus.ShowItemToolTips = True
        Me.stStatus.Size = New System.Drawing.Size(725, 22)
        Me.stStatus.TabIndex = 17
        Me.stStatus.Text = "StatusStrip1"
        '
        'tslDate
        '
        Me.tslDate.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tslDate.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.tslDate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslDate.Name = "tslDate"
        Me.tslDate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tslDate.Size = New System.Drawing.Size(136, 17)
        Me.tslDate.Text = "ToolStripStatusLabel1"
        '
        'tslTime
        '
        Me.tslTime.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tslTime.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.tslTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslTime.Name = "tslTime"
        Me.tslTime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tslTime.Size = New System.Drawing.Size(136, 17)
        Me.tslTime.Text = "ToolStripStatusLabel1"
        '
        'tslInfo
        '
        Me.tslInfo.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tslInfo.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.tslInfo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslInfo.Name = "tslInfo"
        Me.tslInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tslInfo.Size = New System.Drawing.Size(136, 17)
        Me.tslInfo.Text = "ToolStripStatusLabel2"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbSave, Me.tsbSaveClose, Me.tsbClose, Me.ToolStripSeparator1, Me.tsbClear, Me.ToolStripSeparatorClearBar, Me.tsbPrintForm, Me.ToolStripSeparator6})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(725, 31)
        Me.ToolStrip1.TabIndex = 16
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbSave
        '
        Me.tsbSave.AccessibleRole = System.Windows.Forms.AccessibleRole.ToolBar
        Me.tsbSave.Enabled = False
        Me.tsbSave.Image = CType(resources.GetObject("tsbSave.Image"), System.Drawing.Image)
        Me.tsbSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Size = New System.Drawing.Size(59, 28)
        Me.tsbSave.Text = "Save"
        Me.tsbSave.ToolTipText = "Close this Form"
        '
        'tsbSaveClose
        '
        Me.tsbSaveClose.Enabled = False
        Me.tsbSaveClose.Image = CType(resources.GetObject("tsbSaveClose.Image"), System.Drawing.Image)
        Me.tsbSaveClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSaveClose.Name = "tsbSaveClose"
        Me.tsbSaveClose.Size = New System.Drawing.Size(114, 28)
        Me.tsbSaveClose.Text = "Save and Close"
        '
        'tsbClose
        '
        Me.tsbClose.Image = CType(resources.GetObject("tsbClose.Image"), System.Drawing.Image)
        Me.tsbClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Size = New System.Drawing.Size(64, 28)
        Me.tsbClose.Text = "Close"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 31)
        '
        'tsbClear
        '
        Me.tsbClear.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbClear.Enabled = False
        Me.tsbClear.Image = CType(resources.GetObject("tsbClear.Image"), System.Drawing.Image)
        Me.tsbClear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClear.Name = "tsbClear"
        Me.tsbClear.Size = New System.Drawing.Size(28, 28)
        Me.tsbClear.Text = "Clear"
        Me.tsbClear.Visible = False
        '
        'ToolStripSeparatorClearBar
        '
        Me.ToolStripSeparatorClearBar.Name = "ToolStripSeparatorClearBar"
        Me.ToolStripSeparatorClearBar.Size = New System.Drawing.Size(6, 31)
        Me.ToolStripSeparatorClearBar.Visible = False
        '
        'tsbPrintForm
        '
        Me.tsbPrintForm.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbPrintForm.Image = CType(resources.GetObject("tsbPrintForm.Image"), System.Drawing.Image)
        Me.tsbPrintForm.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPrintForm.Name = "tsbPrintForm"
        Me.tsbPrintForm.Size = New System.Drawing.Size(28, 28)
        Me.tsbPrintForm.Text = "Print this Form"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 31)
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmFile})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(725, 24)
        Me.mnuMain.TabIndex = 15
        Me.mnuMain.Text = "MenuStrip1"
        '
        'tsmFile
        '
        Me.tsmFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmSave, Me.tsmSaveClose, Me.ToolStripSeparatorClearMenu, Me.tsmClear, Me.ToolStripSeparator3, Me.tsmPrint, Me.ToolStripSeparator4, Me.tsmClose})
        Me.tsmFile.Name = "tsmFile"
        Me.tsmFile.Size = New System.Drawing.Size(37, 20)
        Me.tsmFile.Text = "&File"
        '
        'tsmSave
        '
        Me.tsmSave.Enabled = False
        Me.tsmSave.Name = "tsmSave"
        Me.tsmSave.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.tsmSave.Size = New System.Drawing.Size(199, 22)
        Me.tsmSave.Text = "Save"
        Me.tsmSave.ToolTipText = "Save this Form"
        '
        'tsmSaveClose
        '
        Me.tsmSaveClose.Enabled = False
        Me.tsmSaveClose.Name = "tsmSaveClose"
        Me.tsmSaveClose.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F9), System.Windows.Forms.Keys)
        Me.tsmSaveClose.Size = New System.Drawing.Size(199, 22)
        Me.tsmSaveClose.Text = "Save and Close"
        Me.tsmSaveClose.ToolTipText = "Save and Close this Form"
        '
        'ToolStripSeparatorClearMenu
        '
        Me.ToolStripSeparatorClearMenu.Name = "ToolStripSeparatorClearMenu"
        Me.ToolStripSeparatorClearMenu.Size = New System.Drawing.Size(196, 6)
        Me.ToolStripSeparatorClearMenu.Visible = False
        '
        'tsmClear
        '
        Me.tsmClear.Enabled = False
        Me.tsmClear.Name = "tsmClear"
        Me.tsmClear.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.tsmClear.Size = New System.Drawing.Size(199, 22)
        Me.tsmClear.Text = "Clear"
        Me.tsmClear.Visible = False
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(196, 6)
        '
        'tsmPrint
        '
        Me.tsmPrint.Name = "tsmPrint"
        Me.tsmPrint.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.tsmPrint.Size = New System.Drawing.Size(199, 22)
        Me.tsmPrint.Text = "Print.."
        Me.tsmPrint.ToolTipText = "Print this Form"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(196, 6)
        '
        'tsmClose
        '
        Me.tsmClose.Name = "tsmClose"
        Me.tsmClose.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.tsmClose.Size = New System.Drawing.Size(199, 22)
        Me.tsmClose.Text = "Close"
        Me.tsmClose.ToolTipText = "Close this Form"
        '
        'ssMessage
        '
        Me.ssMessage.Dock = System.Windows.Forms.DockStyle.Top
        Me.ssMessage.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslStatus, Me.tslMode})
        Me.ssMessage.Location = New System.Drawing.Point(0, 55)
        Me.ssMessage.Name = "ssMessage"
        Me.ssMessage.Size = New System.Drawing.Size(725, 22)
        Me.ssMessage.TabIndex = 23
        Me.ssMessage.Text = "StatusStrip1"
        '
        'tslStatus
        '
        Me.tslStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslStatus.Name = "tslStatus"
        Me.tslStatus.Size = New System.Drawing.Size(614, 17)
        Me.tslStatus.Spring = True
        '
        'tslMode
        '
        Me.tslMode.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tslMode.BorderStyle = System.Windows.Forms.Border3DStyle.Sunken
        Me.tslMode.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tslMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tslMode.Name = "tslMode"
        Me.tslMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tslMode.Size = New System.Drawing.Size(65, 17)
        Me.tslMode.Text = "No Status"
        '
        'tmrStatus
        '
        '
        'tmrRotate
        '
        Me.tmrRotate.Interval = 500
        '
        'frmCATmf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(725, 443)
        Me.Controls.Add(Me.ssMessage)
        Me.Controls.Add(Me.stStatus)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.mnuMain)
        Me.Controls.Add(Me.txtTemp)
        Me.Name = "frmCATmf"
        Me.Text = "frmCATmf"
        Me.stStatus.ResumeLayout(False)
        Me.stStatus.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.ssMessage.ResumeLayout(False)
        Me.ssMessage.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

   Friend WithEvents txtTemp As TextBox
   Friend WithEvents stStatus As StatusStrip
   Friend WithEvents tslDate As ToolStripStatusLabel
   Friend WithEvents tslTime As ToolStripStatusLabel
   Friend WithEvents tslInfo As ToolStripStatusLabel
   Friend WithEvents ToolStrip1 As ToolStrip
   Friend WithEvents tsbSave As ToolStripButton
   Friend WithEvents tsbSaveClose As ToolStripButton
   Friend WithEvents tsbClose As ToolStripButton
   Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
   Friend WithEvents tsbClear As ToolStripButton
   Friend WithEvents ToolStripSeparatorClearBar As ToolStripSeparator
   Friend WithEvents tsbPrintForm As ToolStripButton
   Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
   Friend WithEvents mnuMain As MenuStrip
   Friend WithEvents tsmFile As ToolStripMenuItem
   Friend WithEvents tsmSave As ToolStripMenuItem
   Friend WithEvents tsmSaveClose As ToolStripMenuItem
   Friend WithEvents ToolStripSeparatorClearMenu As ToolStripSeparator
   Friend WithEvents tsmClear As ToolStripMenuItem
   Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
   Friend WithEvents tsmPrint As ToolStripMenuItem
   Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
   Friend WithEvents tsmClose As ToolStripMenuItem
   Friend WithEvents ssMessage As StatusStrip
   Friend WithEvents tslStatus As ToolStripStatusLabel
   Private WithEvents tslMode As ToolStripStatusLabel
   Friend WithEvents tmrStatus As Timer
   Friend WithEvents tmrRotate As Timer
End Class
