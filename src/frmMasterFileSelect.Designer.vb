<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMasterFileSelect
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMasterFileSelect))
        Me.qlstbx19 = New System.Windows.Forms.ListBox()
        Me.qlstbx18 = New System.Windows.Forms.ListBox()
        Me.qlstbx17 = New System.Windows.Forms.ListBox()
        Me.tlStrpMnItmClear = New System.Windows.Forms.ToolStripMenuItem()
        Me.qlstbx15 = New System.Windows.Forms.ListBox()
        Me.qlstbx14 = New System.Windows.Forms.ListBox()
        Me.qlstbx13 = New System.Windows.Forms.ListBox()
        Me.qlstbx12 = New System.Windows.Forms.ListBox()
        Me.qlstbx11 = New System.Windows.Forms.ListBox()
        Me.qlstbx10 = New System.Windows.Forms.ListBox()
        Me.tlStrpMnItmReturn = New System.Windows.Forms.ToolStripMenuItem()
        Me.qlstbx16 = New System.Windows.Forms.ListBox()
        Me.tlStrpMnItmSortByAlpha = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlStrpBttnPrtScreen = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpMnItmPrtScreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbSortbyDesc = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnSortByAlpha = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.qTlStrpSttsLblLv = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tlStrpBttnReturn = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnCancel = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnClear = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpMnItmClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.qbttnRemove = New System.Windows.Forms.Button()
        Me.qbttnAdd = New System.Windows.Forms.Button()
        Me.qlstbx9 = New System.Windows.Forms.ListBox()
        Me.qlstbx8 = New System.Windows.Forms.ListBox()
        Me.qlstbx7 = New System.Windows.Forms.ListBox()
        Me.qlstbx6 = New System.Windows.Forms.ListBox()
        Me.qlstbx5 = New System.Windows.Forms.ListBox()
        Me.qlstbx4 = New System.Windows.Forms.ListBox()
        Me.qlstbx3 = New System.Windows.Forms.ListBox()
        Me.qlstbx2 = New System.Windows.Forms.ListBox()
        Me.qlstbx1 = New System.Windows.Forms.ListBox()
        Me.qlstbx0 = New System.Windows.Forms.ListBox()
        Me.qlstBxFrom = New System.Windows.Forms.ListBox()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'qlstbx19
        '
        Me.qlstbx19.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx19.FormattingEnabled = True
        Me.qlstbx19.ItemHeight = 12
        Me.qlstbx19.Location = New System.Drawing.Point(443, 531)
        Me.qlstbx19.Name = "qlstbx19"
        Me.qlstbx19.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx19.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx19.TabIndex = 251
        '
        'qlstbx18
        '
        Me.qlstbx18.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx18.FormattingEnabled = True
        Me.qlstbx18.ItemHeight = 12
        Me.qlstbx18.Location = New System.Drawing.Point(443, 511)
        Me.qlstbx18.Name = "qlstbx18"
        Me.qlstbx18.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx18.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx18.TabIndex = 250
        '
        'qlstbx17
        '
        Me.qlstbx17.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx17.FormattingEnabled = True
        Me.qlstbx17.ItemHeight = 12
        Me.qlstbx17.Location = New System.Drawing.Point(443, 491)
        Me.qlstbx17.Name = "qlstbx17"
        Me.qlstbx17.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx17.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx17.TabIndex = 249
        '
        'tlStrpMnItmClear
        '
        Me.tlStrpMnItmClear.Name = "tlStrpMnItmClear"
        Me.tlStrpMnItmClear.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.tlStrpMnItmClear.Size = New System.Drawing.Size(247, 22)
        Me.tlStrpMnItmClear.Text = "Clear"
        '
        'qlstbx15
        '
        Me.qlstbx15.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx15.FormattingEnabled = True
        Me.qlstbx15.ItemHeight = 12
        Me.qlstbx15.Location = New System.Drawing.Point(443, 449)
        Me.qlstbx15.Name = "qlstbx15"
        Me.qlstbx15.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx15.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx15.TabIndex = 226
        '
        'qlstbx14
        '
        Me.qlstbx14.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx14.FormattingEnabled = True
        Me.qlstbx14.ItemHeight = 12
        Me.qlstbx14.Location = New System.Drawing.Point(443, 427)
        Me.qlstbx14.Name = "qlstbx14"
        Me.qlstbx14.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx14.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx14.TabIndex = 225
        '
        'qlstbx13
        '
        Me.qlstbx13.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx13.FormattingEnabled = True
        Me.qlstbx13.ItemHeight = 12
        Me.qlstbx13.Location = New System.Drawing.Point(443, 407)
        Me.qlstbx13.Name = "qlstbx13"
        Me.qlstbx13.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx13.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx13.TabIndex = 224
        '
        'qlstbx12
        '
        Me.qlstbx12.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx12.FormattingEnabled = True
        Me.qlstbx12.ItemHeight = 12
        Me.qlstbx12.Location = New System.Drawing.Point(443, 387)
        Me.qlstbx12.Name = "qlstbx12"
        Me.qlstbx12.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx12.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx12.TabIndex = 223
        '
        'qlstbx11
        '
        Me.qlstbx11.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx11.FormattingEnabled = True
        Me.qlstbx11.ItemHeight = 12
        Me.qlstbx11.Location = New System.Drawing.Point(443, 367)
        Me.qlstbx11.Name = "qlstbx11"
        Me.qlstbx11.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx11.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx11.TabIndex = 222
        '
        'qlstbx10
        '
        Me.qlstbx10.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx10.FormattingEnabled = True
        Me.qlstbx10.ItemHeight = 12
        Me.qlstbx10.Location = New System.Drawing.Point(443, 347)
        Me.qlstbx10.Name = "qlstbx10"
        Me.qlstbx10.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx10.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx10.TabIndex = 221
        '
        'tlStrpMnItmReturn
        '
        Me.tlStrpMnItmReturn.Name = "tlStrpMnItmReturn"
        Me.tlStrpMnItmReturn.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.tlStrpMnItmReturn.Size = New System.Drawing.Size(247, 22)
        Me.tlStrpMnItmReturn.Text = "Return"
        '
        'qlstbx16
        '
        Me.qlstbx16.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx16.FormattingEnabled = True
        Me.qlstbx16.ItemHeight = 12
        Me.qlstbx16.Location = New System.Drawing.Point(443, 471)
        Me.qlstbx16.Name = "qlstbx16"
        Me.qlstbx16.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx16.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx16.TabIndex = 248
        '
        'tlStrpMnItmSortByAlpha
        '
        Me.tlStrpMnItmSortByAlpha.Name = "tlStrpMnItmSortByAlpha"
        Me.tlStrpMnItmSortByAlpha.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.tlStrpMnItmSortByAlpha.Size = New System.Drawing.Size(247, 22)
        Me.tlStrpMnItmSortByAlpha.Text = "Sort By Code"
        '
        'tlStrpBttnPrtScreen
        '
        Me.tlStrpBttnPrtScreen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnPrtScreen.Image = CType(resources.GetObject("tlStrpBttnPrtScreen.Image"), System.Drawing.Image)
        Me.tlStrpBttnPrtScreen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnPrtScreen.Name = "tlStrpBttnPrtScreen"
        Me.tlStrpBttnPrtScreen.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnPrtScreen.Text = "ToolStripButton1"
        '
        'tlStrpMnItmPrtScreen
        '
        Me.tlStrpMnItmPrtScreen.Name = "tlStrpMnItmPrtScreen"
        Me.tlStrpMnItmPrtScreen.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.tlStrpMnItmPrtScreen.Size = New System.Drawing.Size(247, 22)
        Me.tlStrpMnItmPrtScreen.Text = "Print Screen"
        '
        'OptionToolStripMenuItem
        '
        Me.OptionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlStrpMnItmReturn, Me.tlStrpMnItmClear, Me.tlStrpMnItmSortByAlpha, Me.ToolStripMenuItem1, Me.tlStrpMnItmPrtScreen})
        Me.OptionToolStripMenuItem.Name = "OptionToolStripMenuItem"
        Me.OptionToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionToolStripMenuItem.Text = "Options"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(247, 22)
        Me.ToolStripMenuItem1.Text = "Sort By Description"
        '
        'tsbSortbyDesc
        '
        Me.tsbSortbyDesc.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbSortbyDesc.Image = CType(resources.GetObject("tsbSortbyDesc.Image"), System.Drawing.Image)
        Me.tsbSortbyDesc.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSortbyDesc.Name = "tsbSortbyDesc"
        Me.tsbSortbyDesc.Size = New System.Drawing.Size(28, 28)
        Me.tsbSortbyDesc.Text = "ToolStripButton1"
        '
        'tlStrpBttnSortByAlpha
        '
        Me.tlStrpBttnSortByAlpha.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnSortByAlpha.Image = CType(resources.GetObject("tlStrpBttnSortByAlpha.Image"), System.Drawing.Image)
        Me.tlStrpBttnSortByAlpha.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnSortByAlpha.Name = "tlStrpBttnSortByAlpha"
        Me.tlStrpBttnSortByAlpha.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnSortByAlpha.Text = "ToolStripButton1"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.qTlStrpSttsLblLv})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 55)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(905, 22)
        Me.StatusStrip1.TabIndex = 220
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'qTlStrpSttsLblLv
        '
        Me.qTlStrpSttsLblLv.ForeColor = System.Drawing.Color.Red
        Me.qTlStrpSttsLblLv.Name = "qTlStrpSttsLblLv"
        Me.qTlStrpSttsLblLv.Size = New System.Drawing.Size(16, 17)
        Me.qTlStrpSttsLblLv.Text = "   "
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlStrpBttnReturn, Me.tlStrpBttnCancel, Me.tlStrpBttnClear, Me.tlStrpBttnSortByAlpha, Me.tsbSortbyDesc, Me.tlStrpBttnPrtScreen})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(905, 31)
        Me.ToolStrip1.TabIndex = 219
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tlStrpBttnReturn
        '
        Me.tlStrpBttnReturn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnReturn.Image = CType(resources.GetObject("tlStrpBttnReturn.Image"), System.Drawing.Image)
        Me.tlStrpBttnReturn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnReturn.Name = "tlStrpBttnReturn"
        Me.tlStrpBttnReturn.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnReturn.Text = "ToolStripButton1"
        '
        'tlStrpBttnCancel
        '
        Me.tlStrpBttnCancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnCancel.Image = CType(resources.GetObject("tlStrpBttnCancel.Image"), System.Drawing.Image)
        Me.tlStrpBttnCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnCancel.Name = "tlStrpBttnCancel"
        Me.tlStrpBttnCancel.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnCancel.Text = "ToolStripButton1"
        '
        'tlStrpBttnClear
        '
        Me.tlStrpBttnClear.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnClear.Image = CType(resources.GetObject("tlStrpBttnClear.Image"), System.Drawing.Image)
        Me.tlStrpBttnClear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnClear.Name = "tlStrpBttnClear"
        Me.tlStrpBttnClear.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnClear.Text = "ToolStripButton1"
        '
        'tlStrpMnItmClose
        '
        Me.tlStrpMnItmClose.Name = "tlStrpMnItmClose"
        Me.tlStrpMnItmClose.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.tlStrpMnItmClose.Size = New System.Drawing.Size(169, 22)
        Me.tlStrpMnItmClose.Text = "Cancel/Close"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlStrpMnItmClose})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(905, 24)
        Me.MenuStrip1.TabIndex = 218
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'qbttnRemove
        '
        Me.qbttnRemove.Location = New System.Drawing.Point(356, 185)
        Me.qbttnRemove.Name = "qbttnRemove"
        Me.qbttnRemove.Size = New System.Drawing.Size(56, 23)
        Me.qbttnRemove.TabIndex = 217
        Me.qbttnRemove.Text = "Remove"
        Me.qbttnRemove.UseVisualStyleBackColor = True
        '
        'qbttnAdd
        '
        Me.qbttnAdd.Location = New System.Drawing.Point(356, 145)
        Me.qbttnAdd.Name = "qbttnAdd"
        Me.qbttnAdd.Size = New System.Drawing.Size(56, 23)
        Me.qbttnAdd.TabIndex = 216
        Me.qbttnAdd.Text = "Add"
        Me.qbttnAdd.UseVisualStyleBackColor = True
        '
        'qlstbx9
        '
        Me.qlstbx9.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx9.FormattingEnabled = True
        Me.qlstbx9.ItemHeight = 12
        Me.qlstbx9.Location = New System.Drawing.Point(443, 325)
        Me.qlstbx9.Name = "qlstbx9"
        Me.qlstbx9.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx9.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx9.TabIndex = 215
        '
        'qlstbx8
        '
        Me.qlstbx8.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx8.FormattingEnabled = True
        Me.qlstbx8.ItemHeight = 12
        Me.qlstbx8.Location = New System.Drawing.Point(443, 305)
        Me.qlstbx8.Name = "qlstbx8"
        Me.qlstbx8.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx8.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx8.TabIndex = 214
        '
        'qlstbx7
        '
        Me.qlstbx7.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx7.FormattingEnabled = True
        Me.qlstbx7.ItemHeight = 12
        Me.qlstbx7.Location = New System.Drawing.Point(443, 285)
        Me.qlstbx7.Name = "qlstbx7"
        Me.qlstbx7.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx7.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx7.TabIndex = 213
        '
        'qlstbx6
        '
        Me.qlstbx6.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx6.FormattingEnabled = True
        Me.qlstbx6.ItemHeight = 12
        Me.qlstbx6.Location = New System.Drawing.Point(443, 265)
        Me.qlstbx6.Name = "qlstbx6"
        Me.qlstbx6.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx6.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx6.TabIndex = 212
        '
        'qlstbx5
        '
        Me.qlstbx5.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx5.FormattingEnabled = True
        Me.qlstbx5.ItemHeight = 12
        Me.qlstbx5.Location = New System.Drawing.Point(443, 245)
        Me.qlstbx5.Name = "qlstbx5"
        Me.qlstbx5.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx5.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx5.TabIndex = 211
        '
        'qlstbx4
        '
        Me.qlstbx4.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx4.FormattingEnabled = True
        Me.qlstbx4.ItemHeight = 12
        Me.qlstbx4.Location = New System.Drawing.Point(443, 225)
        Me.qlstbx4.Name = "qlstbx4"
        Me.qlstbx4.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx4.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx4.TabIndex = 210
        '
        'qlstbx3
        '
        Me.qlstbx3.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx3.FormattingEnabled = True
        Me.qlstbx3.ItemHeight = 12
        Me.qlstbx3.Location = New System.Drawing.Point(443, 205)
        Me.qlstbx3.Name = "qlstbx3"
        Me.qlstbx3.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx3.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx3.TabIndex = 209
        '
        'qlstbx2
        '
        Me.qlstbx2.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx2.FormattingEnabled = True
        Me.qlstbx2.ItemHeight = 12
        Me.qlstbx2.Location = New System.Drawing.Point(443, 185)
        Me.qlstbx2.Name = "qlstbx2"
        Me.qlstbx2.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx2.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx2.TabIndex = 208
        '
        'qlstbx1
        '
        Me.qlstbx1.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx1.FormattingEnabled = True
        Me.qlstbx1.ItemHeight = 12
        Me.qlstbx1.Location = New System.Drawing.Point(443, 165)
        Me.qlstbx1.Name = "qlstbx1"
        Me.qlstbx1.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx1.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx1.TabIndex = 207
        '
        'qlstbx0
        '
        Me.qlstbx0.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx0.FormattingEnabled = True
        Me.qlstbx0.ItemHeight = 12
        Me.qlstbx0.Location = New System.Drawing.Point(443, 145)
        Me.qlstbx0.Name = "qlstbx0"
        Me.qlstbx0.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx0.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx0.TabIndex = 206
        '
        'qlstBxFrom
        '
        Me.qlstBxFrom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.qlstBxFrom.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qlstBxFrom.FormattingEnabled = True
        Me.qlstBxFrom.ItemHeight = 14
        Me.qlstBxFrom.Location = New System.Drawing.Point(12, 145)
        Me.qlstBxFrom.Name = "qlstBxFrom"
        Me.qlstBxFrom.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.qlstBxFrom.Size = New System.Drawing.Size(292, 466)
        Me.qlstBxFrom.TabIndex = 205
        '
        'frmMasterFileSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(905, 641)
        Me.Controls.Add(Me.qlstbx19)
        Me.Controls.Add(Me.qlstbx18)
        Me.Controls.Add(Me.qlstbx17)
        Me.Controls.Add(Me.qlstbx15)
        Me.Controls.Add(Me.qlstbx14)
        Me.Controls.Add(Me.qlstbx13)
        Me.Controls.Add(Me.qlstbx12)
        Me.Controls.Add(Me.qlstbx11)
        Me.Controls.Add(Me.qlstbx10)
        Me.Controls.Add(Me.qlstbx16)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.qbttnRemove)
        Me.Controls.Add(Me.qbttnAdd)
        Me.Controls.Add(Me.qlstbx9)
        Me.Controls.Add(Me.qlstbx8)
        Me.Controls.Add(Me.qlstbx7)
        Me.Controls.Add(Me.qlstbx6)
        Me.Controls.Add(Me.qlstbx5)
        Me.Controls.Add(Me.qlstbx4)
        Me.Controls.Add(Me.qlstbx3)
        Me.Controls.Add(Me.qlstbx2)
        Me.Controls.Add(Me.qlstbx1)
        Me.Controls.Add(Me.qlstbx0)
        Me.Controls.Add(Me.qlstBxFrom)
        Me.Name = "frmMasterFileSelect"
        Me.Text = "frmMasterFileSelect"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qlstbx19 As ListBox
    Friend WithEvents qlstbx18 As ListBox
    Friend WithEvents qlstbx17 As ListBox
    Friend WithEvents tlStrpMnItmClear As ToolStripMenuItem
    Friend WithEvents qlstbx15 As ListBox
    Friend WithEvents qlstbx14 As ListBox
    Friend WithEvents qlstbx13 As ListBox
    Friend WithEvents qlstbx12 As ListBox
    Friend WithEvents qlstbx11 As ListBox
    Friend WithEvents qlstbx10 As ListBox
    Friend WithEvents tlStrpMnItmReturn As ToolStripMenuItem
    Friend WithEvents qlstbx16 As ListBox
    Friend WithEvents tlStrpMnItmSortByAlpha As ToolStripMenuItem
    Friend WithEvents tlStrpBttnPrtScreen As ToolStripButton
    Friend WithEvents tlStrpMnItmPrtScreen As ToolStripMenuItem
    Friend WithEvents OptionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents tsbSortbyDesc As ToolStripButton
    Friend WithEvents tlStrpBttnSortByAlpha As ToolStripButton
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents qTlStrpSttsLblLv As ToolStripStatusLabel
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents tlStrpBttnReturn As ToolStripButton
    Friend WithEvents tlStrpBttnCancel As ToolStripButton
    Friend WithEvents tlStrpBttnClear As ToolStripButton
    Friend WithEvents tlStrpMnItmClose As ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents qbttnRemove As Button
    Friend WithEvents qbttnAdd As Button
    Friend WithEvents qlstbx9 As ListBox
    Friend WithEvents qlstbx8 As ListBox
    Friend WithEvents qlstbx7 As ListBox
    Friend WithEvents qlstbx6 As ListBox
    Friend WithEvents qlstbx5 As ListBox
    Friend WithEvents qlstbx4 As ListBox
    Friend WithEvents qlstbx3 As ListBox
    Friend WithEvents qlstbx2 As ListBox
    Friend WithEvents qlstbx1 As ListBox
    Friend WithEvents qlstbx0 As ListBox
    Friend WithEvents qlstBxFrom As ListBox
End Class
