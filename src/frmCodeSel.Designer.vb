<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCodeSel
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
        Me.qtxtData0 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtData1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtData2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtData3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtData4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtData5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtData6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtData7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtData8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtData9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lstData = New System.Windows.Forms.ListBox()
        Me.qbtnAdd = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.qbtnRemove = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.Toolbar1 = New System.Windows.Forms.ToolStrip()
        Me.tlStrpBttnReturn = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnClose = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnClear = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlStrpBttnPrint = New System.Windows.Forms.ToolStripButton()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancelCloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAcceptData = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClearScreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRemove = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuPrintScreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.Toolbar1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'qtxtData0
        '
        Me.qtxtData0.Editable = False
        Me.qtxtData0.Location = New System.Drawing.Point(422, 101)
        Me.qtxtData0.Name = "qtxtData0"
        Me.qtxtData0.Size = New System.Drawing.Size(295, 20)
        Me.qtxtData0.TabIndex = 0
        '
        'qtxtData1
        '
        Me.qtxtData1.Editable = False
        Me.qtxtData1.Location = New System.Drawing.Point(422, 127)
        Me.qtxtData1.Name = "qtxtData1"
        Me.qtxtData1.Size = New System.Drawing.Size(295, 20)
        Me.qtxtData1.TabIndex = 1
        '
        'qtxtData2
        '
        Me.qtxtData2.Editable = False
        Me.qtxtData2.Location = New System.Drawing.Point(422, 153)
        Me.qtxtData2.Name = "qtxtData2"
        Me.qtxtData2.Size = New System.Drawing.Size(295, 20)
        Me.qtxtData2.TabIndex = 2
        '
        'qtxtData3
        '
        Me.qtxtData3.Editable = False
        Me.qtxtData3.Location = New System.Drawing.Point(422, 179)
        Me.qtxtData3.Name = "qtxtData3"
        Me.qtxtData3.Size = New System.Drawing.Size(295, 20)
        Me.qtxtData3.TabIndex = 3
        '
        'qtxtData4
        '
        Me.qtxtData4.Editable = False
        Me.qtxtData4.Location = New System.Drawing.Point(422, 205)
        Me.qtxtData4.Name = "qtxtData4"
        Me.qtxtData4.Size = New System.Drawing.Size(295, 20)
        Me.qtxtData4.TabIndex = 4
        '
        'qtxtData5
        '
        Me.qtxtData5.Editable = False
        Me.qtxtData5.Location = New System.Drawing.Point(422, 231)
        Me.qtxtData5.Name = "qtxtData5"
        Me.qtxtData5.Size = New System.Drawing.Size(295, 20)
        Me.qtxtData5.TabIndex = 5
        '
        'qtxtData6
        '
        Me.qtxtData6.Editable = False
        Me.qtxtData6.Location = New System.Drawing.Point(422, 257)
        Me.qtxtData6.Name = "qtxtData6"
        Me.qtxtData6.Size = New System.Drawing.Size(295, 20)
        Me.qtxtData6.TabIndex = 6
        '
        'qtxtData7
        '
        Me.qtxtData7.Editable = False
        Me.qtxtData7.Location = New System.Drawing.Point(422, 283)
        Me.qtxtData7.Name = "qtxtData7"
        Me.qtxtData7.Size = New System.Drawing.Size(295, 20)
        Me.qtxtData7.TabIndex = 7
        '
        'qtxtData8
        '
        Me.qtxtData8.Editable = False
        Me.qtxtData8.Location = New System.Drawing.Point(422, 309)
        Me.qtxtData8.Name = "qtxtData8"
        Me.qtxtData8.Size = New System.Drawing.Size(295, 20)
        Me.qtxtData8.TabIndex = 8
        '
        'qtxtData9
        '
        Me.qtxtData9.Editable = False
        Me.qtxtData9.Location = New System.Drawing.Point(422, 335)
        Me.qtxtData9.Name = "qtxtData9"
        Me.qtxtData9.Size = New System.Drawing.Size(295, 20)
        Me.qtxtData9.TabIndex = 9
        '
        'lstData
        '
        Me.lstData.BackColor = System.Drawing.Color.LemonChiffon
        Me.lstData.Location = New System.Drawing.Point(12, 101)
        Me.lstData.Name = "lstData"
        Me.lstData.ScrollAlwaysVisible = True
        Me.lstData.Size = New System.Drawing.Size(306, 264)
        Me.lstData.Sorted = True
        Me.lstData.TabIndex = 10
        '
        'qbtnAdd
        '
        Me.qbtnAdd.Location = New System.Drawing.Point(324, 101)
        Me.qbtnAdd.Name = "qbtnAdd"
        Me.qbtnAdd.Size = New System.Drawing.Size(92, 27)
        Me.qbtnAdd.TabIndex = 11
        Me.qbtnAdd.Text = "Add"
        '
        'qbtnRemove
        '
        Me.qbtnRemove.Location = New System.Drawing.Point(324, 134)
        Me.qbtnRemove.Name = "qbtnRemove"
        Me.qbtnRemove.Size = New System.Drawing.Size(92, 27)
        Me.qbtnRemove.TabIndex = 12
        Me.qbtnRemove.Text = "Remove"
        '
        'Toolbar1
        '
        Me.Toolbar1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlStrpBttnReturn, Me.tlStrpBttnClose, Me.tlStrpBttnClear, Me.ToolStripSeparator1, Me.tlStrpBttnPrint})
        Me.Toolbar1.Location = New System.Drawing.Point(0, 28)
        Me.Toolbar1.Name = "Toolbar1"
        Me.Toolbar1.Size = New System.Drawing.Size(729, 25)
        Me.Toolbar1.TabIndex = 13
        '
        'tlStrpBttnReturn
        '
        Me.tlStrpBttnReturn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnReturn.Name = "tlStrpBttnReturn"
        Me.tlStrpBttnReturn.Text = "Return Codes to Selection [F2]"
        '
        'tlStrpBttnClose
        '
        Me.tlStrpBttnClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnClose.Name = "tlStrpBttnClose"
        Me.tlStrpBttnClose.Text = "Close/Cancel [F12]"
        '
        'tlStrpBttnClear
        '
        Me.tlStrpBttnClear.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnClear.Name = "tlStrpBttnClear"
        Me.tlStrpBttnClear.Text = "Clear Selection [Shift + F2]"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'tlStrpBttnPrint
        '
        Me.tlStrpBttnPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnPrint.Name = "tlStrpBttnPrint"
        Me.tlStrpBttnPrint.Text = "Print Screen [F11]"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(729, 24)
        Me.MenuStrip1.TabIndex = 14
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CancelCloseToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'CancelCloseToolStripMenuItem
        '
        Me.CancelCloseToolStripMenuItem.Name = "CancelCloseToolStripMenuItem"
        Me.CancelCloseToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.CancelCloseToolStripMenuItem.Text = "&Cancel / Close"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAcceptData, Me.mnuClearScreen, Me.ToolStripSeparator2, Me.mnuAdd, Me.mnuRemove, Me.ToolStripSeparator3, Me.mnuPrintScreen})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'mnuAcceptData
        '
        Me.mnuAcceptData.Name = "mnuAcceptData"
        Me.mnuAcceptData.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.mnuAcceptData.Text = "Accept &Data"
        '
        'mnuClearScreen
        '
        Me.mnuClearScreen.Name = "mnuClearScreen"
        Me.mnuClearScreen.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys)
        Me.mnuClearScreen.Text = "&Clear Screen"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'mnuAdd
        '
        Me.mnuAdd.Name = "mnuAdd"
        Me.mnuAdd.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F6), System.Windows.Forms.Keys)
        Me.mnuAdd.Text = "&Add"
        '
        'mnuRemove
        '
        Me.mnuRemove.Name = "mnuRemove"
        Me.mnuRemove.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.mnuRemove.Text = "&Remove"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'mnuPrintScreen
        '
        Me.mnuPrintScreen.Name = "mnuPrintScreen"
        Me.mnuPrintScreen.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.mnuPrintScreen.Text = "&Print Screen"
        '
        'frmCodeSel
        '
        Me.ClientSize = New System.Drawing.Size(729, 442)
        Me.Controls.Add(Me.qtxtData0)
        Me.Controls.Add(Me.qtxtData1)
        Me.Controls.Add(Me.qtxtData2)
        Me.Controls.Add(Me.qtxtData3)
        Me.Controls.Add(Me.qtxtData4)
        Me.Controls.Add(Me.qtxtData5)
        Me.Controls.Add(Me.qtxtData6)
        Me.Controls.Add(Me.qtxtData7)
        Me.Controls.Add(Me.qtxtData8)
        Me.Controls.Add(Me.qtxtData9)
        Me.Controls.Add(Me.lstData)
        Me.Controls.Add(Me.qbtnAdd)
        Me.Controls.Add(Me.qbtnRemove)
        Me.Controls.Add(Me.Toolbar1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmCodeSel"
        Me.Toolbar1.ResumeLayout(False)
        Me.Toolbar1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qtxtData0 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtData1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtData2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtData3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtData4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtData5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtData6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtData7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtData8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtData9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lstData As System.Windows.Forms.ListBox
    Friend WithEvents qbtnAdd As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents qbtnRemove As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents Toolbar1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tlStrpBttnReturn As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnClear As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlStrpBttnPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CancelCloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAcceptData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClearScreen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRemove As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuPrintScreen As System.Windows.Forms.ToolStripMenuItem
End Class
