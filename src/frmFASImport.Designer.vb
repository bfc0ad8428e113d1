<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFASImport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFASImport))
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.mnuMain = New System.Windows.Forms.MenuStrip()
        Me.tsmFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmNavigation = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmSaveClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmVerify = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmImportData = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmClearGrid = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmGridOutput = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmConfigureSearch = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmHelpFixedAsset = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbSave = New System.Windows.Forms.ToolStripButton()
        Me.tsbSaveClose = New System.Windows.Forms.ToolStripButton()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.tsbVerify = New System.Windows.Forms.ToolStripButton()
        Me.tsbBulkImport = New System.Windows.Forms.ToolStripButton()
        Me.tsbClearGrid = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbGridOutput = New System.Windows.Forms.ToolStripButton()
        Me.tsbPrintForm = New System.Windows.Forms.ToolStripButton()
        Me.ss1 = New System.Windows.Forms.StatusStrip()
        Me.tsslMessage = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ssStatus = New System.Windows.Forms.StatusStrip()
        Me.tslStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ss2 = New System.Windows.Forms.StatusStrip()
        Me.picConfigureSearch = New System.Windows.Forms.PictureBox()
        Me.tsbImportAssets = New System.Windows.Forms.ToolStripButton()
        Me.tsbUpdateAssets = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmImportAssets = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmUpdateAssets = New System.Windows.Forms.ToolStripMenuItem()
        Me.grdMain = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.tsbDeleteAssets = New System.Windows.Forms.ToolStripButton()
        Me.tsmDeleteAssets = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMain.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ss1.SuspendLayout()
        Me.ssStatus.SuspendLayout()
        CType(Me.picConfigureSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmFile, Me.tsmNavigation, Me.tsmHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(1022, 24)
        Me.mnuMain.TabIndex = 31
        Me.mnuMain.Text = "MenuStrip1"
        '
        'tsmFile
        '
        Me.tsmFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmClose})
        Me.tsmFile.Name = "tsmFile"
        Me.tsmFile.Size = New System.Drawing.Size(37, 20)
        Me.tsmFile.Text = "&File"
        '
        'tsmClose
        '
        Me.tsmClose.Name = "tsmClose"
        Me.tsmClose.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.tsmClose.Size = New System.Drawing.Size(128, 22)
        Me.tsmClose.Text = "Close"
        Me.tsmClose.ToolTipText = "Close this Form"
        '
        'tsmNavigation
        '
        Me.tsmNavigation.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmSave, Me.tsmSaveClose, Me.tsmVerify, Me.tsmImportData, Me.tsmClearGrid, Me.ToolStripSeparator3, Me.tsmImportAssets, Me.tsmUpdateAssets, Me.tsmDeleteAssets, Me.ToolStripSeparator2, Me.tsmGridOutput, Me.tsmPrint, Me.tsmConfigureSearch})
        Me.tsmNavigation.Name = "tsmNavigation"
        Me.tsmNavigation.Size = New System.Drawing.Size(61, 20)
        Me.tsmNavigation.Text = "&Options"
        '
        'tsmSave
        '
        Me.tsmSave.Name = "tsmSave"
        Me.tsmSave.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.tsmSave.Size = New System.Drawing.Size(199, 22)
        Me.tsmSave.Text = "Save"
        Me.tsmSave.ToolTipText = "Save this Form"
        '
        'tsmSaveClose
        '
        Me.tsmSaveClose.Name = "tsmSaveClose"
        Me.tsmSaveClose.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F9), System.Windows.Forms.Keys)
        Me.tsmSaveClose.Size = New System.Drawing.Size(199, 22)
        Me.tsmSaveClose.Text = "Save and Close"
        Me.tsmSaveClose.ToolTipText = "Save and Close this Form"
        '
        'tsmVerify
        '
        Me.tsmVerify.Name = "tsmVerify"
        Me.tsmVerify.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.tsmVerify.Size = New System.Drawing.Size(199, 22)
        Me.tsmVerify.Text = "Verify Data"
        '
        'tsmImportData
        '
        Me.tsmImportData.Name = "tsmImportData"
        Me.tsmImportData.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.tsmImportData.Size = New System.Drawing.Size(199, 22)
        Me.tsmImportData.Text = "Import Data"
        '
        'tsmClearGrid
        '
        Me.tsmClearGrid.Name = "tsmClearGrid"
        Me.tsmClearGrid.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.tsmClearGrid.Size = New System.Drawing.Size(199, 22)
        Me.tsmClearGrid.Text = "Clear Grid"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(196, 6)
        '
        'tsmGridOutput
        '
        Me.tsmGridOutput.Name = "tsmGridOutput"
        Me.tsmGridOutput.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F11), System.Windows.Forms.Keys)
        Me.tsmGridOutput.Size = New System.Drawing.Size(199, 22)
        Me.tsmGridOutput.Text = "Grid Output"
        '
        'tsmPrint
        '
        Me.tsmPrint.Name = "tsmPrint"
        Me.tsmPrint.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.tsmPrint.Size = New System.Drawing.Size(199, 22)
        Me.tsmPrint.Text = "Print.."
        Me.tsmPrint.ToolTipText = "Print this Form"
        '
        'tsmConfigureSearch
        '
        Me.tsmConfigureSearch.Name = "tsmConfigureSearch"
        Me.tsmConfigureSearch.Size = New System.Drawing.Size(199, 22)
        Me.tsmConfigureSearch.Text = "Configure Import..."
        '
        'tsmHelp
        '
        Me.tsmHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmHelpFixedAsset})
        Me.tsmHelp.Name = "tsmHelp"
        Me.tsmHelp.Size = New System.Drawing.Size(44, 20)
        Me.tsmHelp.Text = "&Help"
        '
        'tsmHelpFixedAsset
        '
        Me.tsmHelpFixedAsset.Name = "tsmHelpFixedAsset"
        Me.tsmHelpFixedAsset.Size = New System.Drawing.Size(172, 22)
        Me.tsmHelpFixedAsset.Text = "Fixed Asset Import"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbSave, Me.tsbSaveClose, Me.tsbClose, Me.tsbVerify, Me.tsbBulkImport, Me.tsbClearGrid, Me.ToolStripSeparator1, Me.tsbImportAssets, Me.tsbUpdateAssets, Me.tsbDeleteAssets, Me.tsbGridOutput, Me.tsbPrintForm})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1022, 31)
        Me.ToolStrip1.TabIndex = 32
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbSave
        '
        Me.tsbSave.AccessibleRole = System.Windows.Forms.AccessibleRole.ToolBar
        Me.tsbSave.Image = CType(resources.GetObject("tsbSave.Image"), System.Drawing.Image)
        Me.tsbSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Size = New System.Drawing.Size(59, 28)
        Me.tsbSave.Text = "Save"
        Me.tsbSave.ToolTipText = "Close this Form"
        '
        'tsbSaveClose
        '
        Me.tsbSaveClose.Image = CType(resources.GetObject("tsbSaveClose.Image"), System.Drawing.Image)
        Me.tsbSaveClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSaveClose.Name = "tsbSaveClose"
        Me.tsbSaveClose.Size = New System.Drawing.Size(114, 28)
        Me.tsbSaveClose.Text = "Save and Close"
        Me.tsbSaveClose.Visible = False
        '
        'tsbClose
        '
        Me.tsbClose.Image = CType(resources.GetObject("tsbClose.Image"), System.Drawing.Image)
        Me.tsbClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Size = New System.Drawing.Size(64, 28)
        Me.tsbClose.Text = "Close"
        '
        'tsbVerify
        '
        Me.tsbVerify.Image = CType(resources.GetObject("tsbVerify.Image"), System.Drawing.Image)
        Me.tsbVerify.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbVerify.Name = "tsbVerify"
        Me.tsbVerify.Size = New System.Drawing.Size(91, 28)
        Me.tsbVerify.Text = "Verify Data"
        '
        'tsbBulkImport
        '
        Me.tsbBulkImport.Image = CType(resources.GetObject("tsbBulkImport.Image"), System.Drawing.Image)
        Me.tsbBulkImport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbBulkImport.Name = "tsbBulkImport"
        Me.tsbBulkImport.Size = New System.Drawing.Size(98, 28)
        Me.tsbBulkImport.Text = "Import Data"
        '
        'tsbClearGrid
        '
        Me.tsbClearGrid.Image = CType(resources.GetObject("tsbClearGrid.Image"), System.Drawing.Image)
        Me.tsbClearGrid.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClearGrid.Name = "tsbClearGrid"
        Me.tsbClearGrid.Size = New System.Drawing.Size(87, 28)
        Me.tsbClearGrid.Text = "Clear Grid"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 31)
        '
        'tsbGridOutput
        '
        Me.tsbGridOutput.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbGridOutput.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGridOutput.Name = "tsbGridOutput"
        Me.tsbGridOutput.Size = New System.Drawing.Size(23, 28)
        Me.tsbGridOutput.ToolTipText = "Print Screen [F11]"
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
        'ss1
        '
        Me.ss1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ss1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsslMessage})
        Me.ss1.Location = New System.Drawing.Point(0, 55)
        Me.ss1.Name = "ss1"
        Me.ss1.Size = New System.Drawing.Size(1022, 22)
        Me.ss1.TabIndex = 35
        Me.ss1.Text = "StatusStrip1"
        '
        'tsslMessage
        '
        Me.tsslMessage.Name = "tsslMessage"
        Me.tsslMessage.Size = New System.Drawing.Size(0, 17)
        '
        'ssStatus
        '
        Me.ssStatus.Dock = System.Windows.Forms.DockStyle.Top
        Me.ssStatus.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslStatus})
        Me.ssStatus.Location = New System.Drawing.Point(0, 77)
        Me.ssStatus.Name = "ssStatus"
        Me.ssStatus.Size = New System.Drawing.Size(1022, 22)
        Me.ssStatus.TabIndex = 36
        Me.ssStatus.Text = "StatusStrip1"
        '
        'tslStatus
        '
        Me.tslStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslStatus.Name = "tslStatus"
        Me.tslStatus.Size = New System.Drawing.Size(1007, 17)
        Me.tslStatus.Spring = True
        Me.tslStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ss2
        '
        Me.ss2.Location = New System.Drawing.Point(0, 550)
        Me.ss2.Name = "ss2"
        Me.ss2.Size = New System.Drawing.Size(1022, 22)
        Me.ss2.TabIndex = 37
        Me.ss2.Text = "StatusStrip1"
        '
        'picConfigureSearch
        '
        Me.picConfigureSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picConfigureSearch.Location = New System.Drawing.Point(986, 112)
        Me.picConfigureSearch.Name = "picConfigureSearch"
        Me.picConfigureSearch.Size = New System.Drawing.Size(24, 24)
        Me.picConfigureSearch.TabIndex = 47
        Me.picConfigureSearch.TabStop = False
        '
        'tsbImportAssets
        '
        Me.tsbImportAssets.Image = CType(resources.GetObject("tsbImportAssets.Image"), System.Drawing.Image)
        Me.tsbImportAssets.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbImportAssets.Name = "tsbImportAssets"
        Me.tsbImportAssets.Size = New System.Drawing.Size(107, 28)
        Me.tsbImportAssets.Text = "Import Assets"
        '
        'tsbUpdateAssets
        '
        Me.tsbUpdateAssets.Image = CType(resources.GetObject("tsbUpdateAssets.Image"), System.Drawing.Image)
        Me.tsbUpdateAssets.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbUpdateAssets.Name = "tsbUpdateAssets"
        Me.tsbUpdateAssets.Size = New System.Drawing.Size(109, 28)
        Me.tsbUpdateAssets.Text = "Update Assets"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(196, 6)
        '
        'tsmImportAssets
        '
        Me.tsmImportAssets.CheckOnClick = True
        Me.tsmImportAssets.Name = "tsmImportAssets"
        Me.tsmImportAssets.Size = New System.Drawing.Size(199, 22)
        Me.tsmImportAssets.Text = "Import Assets"
        '
        'tsmUpdateAssets
        '
        Me.tsmUpdateAssets.CheckOnClick = True
        Me.tsmUpdateAssets.Name = "tsmUpdateAssets"
        Me.tsmUpdateAssets.Size = New System.Drawing.Size(199, 22)
        Me.tsmUpdateAssets.Text = "Update Assets"
        '
        'grdMain
        '
        Me.grdMain.AllowAddNew = False
        Me.grdMain.AllowUserToAddRows = False
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.grdMain.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.grdMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdMain.AutoTabInReadOnlyCell = False
        Me.grdMain.ChangeCellOnRightClick = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdMain.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.grdMain.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdMain.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.TextBox
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdMain.DefaultCellStyle = DataGridViewCellStyle5
        Me.grdMain.Editable = False
        Me.grdMain.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.grdMain.FileSaveLocation = ""
        Me.grdMain.GlobalGLDSYSDistrict = Nothing
        Me.grdMain.GridBold = False
        Me.grdMain.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdMain.GrowingCombo = False
        Me.grdMain.HeaderBold = False
        Me.grdMain.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdMain.ImportAllowFixedLengthFile = False
        Me.grdMain.ImportAppendData = True
        Me.grdMain.ImportBypassRowsWithDuplicateData = False
        Me.grdMain.ImportColumns = 0
        Me.grdMain.ImportFileLocation = Nothing
        Me.grdMain.ImportFixedLengthFileFilter = ""
        Me.grdMain.ImportFixedLengthFileFilterCol = -1
        Me.grdMain.ImportMaximumRows = 10000
        Me.grdMain.ImportProcessEveryAcctLine = False
        Me.grdMain.ImportRemoveHeader = True
        Me.grdMain.ImportReturnFixedLengthFileRow = False
        Me.grdMain.InterceptTabs = True
        Me.grdMain.JustCalculateNoOfPages = False
        Me.grdMain.Location = New System.Drawing.Point(12, 142)
        Me.grdMain.Name = "grdMain"
        Me.grdMain.Persistence = False
        Me.grdMain.PresetNewAccountClassColumnWithWildCards = False
        Me.grdMain.ProcessBackTabKeyPressed = False
        Me.grdMain.RowHeight = 22
        Me.grdMain.Size = New System.Drawing.Size(998, 392)
        Me.grdMain.SmartCombo = False
        Me.grdMain.TabIndex = 41
        Me.grdMain.WordWrap = True
        '
        'tsbDeleteAssets
        '
        Me.tsbDeleteAssets.Image = CType(resources.GetObject("tsbDeleteAssets.Image"), System.Drawing.Image)
        Me.tsbDeleteAssets.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDeleteAssets.Name = "tsbDeleteAssets"
        Me.tsbDeleteAssets.Size = New System.Drawing.Size(104, 28)
        Me.tsbDeleteAssets.Text = "Delete Assets"
        '
        'tsmDeleteAssets
        '
        Me.tsmDeleteAssets.CheckOnClick = True
        Me.tsmDeleteAssets.Name = "tsmDeleteAssets"
        Me.tsmDeleteAssets.Size = New System.Drawing.Size(199, 22)
        Me.tsmDeleteAssets.Text = "Delete Assets"
        '
        'frmFASImport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1022, 572)
        Me.Controls.Add(Me.picConfigureSearch)
        Me.Controls.Add(Me.grdMain)
        Me.Controls.Add(Me.ss2)
        Me.Controls.Add(Me.ssStatus)
        Me.Controls.Add(Me.ss1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.mnuMain)
        Me.Name = "frmFASImport"
        Me.Text = "Import Fixed Assets"
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ss1.ResumeLayout(False)
        Me.ss1.PerformLayout()
        Me.ssStatus.ResumeLayout(False)
        Me.ssStatus.PerformLayout()
        CType(Me.picConfigureSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Friend WithEvents tsmFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmNavigation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSaveClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmVerify As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmImportData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmClearGrid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmGridOutput As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSaveClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbVerify As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbBulkImport As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClearGrid As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbGridOutput As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPrintForm As System.Windows.Forms.ToolStripButton
    Friend WithEvents ss1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ssStatus As System.Windows.Forms.StatusStrip
    Friend WithEvents tslStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ss2 As System.Windows.Forms.StatusStrip
    Friend WithEvents grdMain As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents picConfigureSearch As System.Windows.Forms.PictureBox
    Friend WithEvents tsmConfigureSearch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmHelpFixedAsset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsslMessage As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsbImportAssets As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbUpdateAssets As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmImportAssets As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmUpdateAssets As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDeleteAssets As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbDeleteAssets As System.Windows.Forms.ToolStripButton
End Class
