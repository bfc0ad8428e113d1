<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSiteSel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSiteSel))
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
        Me.qbtnAdd = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.qbtnRemove = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancelCloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAcceptData = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClearScreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuAddSite = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRemoveSite = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuPrintScreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.Toolbar1 = New System.Windows.Forms.ToolStrip()
        Me.tlStrpBttnReturn = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnClose = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnClear = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlStrpBttnSortCode = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnSortName = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlStrpBttnPrint = New System.Windows.Forms.ToolStripButton()
        Me.lstData = New System.Windows.Forms.ListBox()
        Me.MenuStrip1.SuspendLayout()
        Me.Toolbar1.SuspendLayout()
        Me.SuspendLayout()
        '
        'qtxtData0
        '
        Me.qtxtData0.AllowNegativeNumbers = False
        Me.qtxtData0.AssociateLabel = Nothing
        Me.qtxtData0.AssociateLabelAutoSize = False
        Me.qtxtData0.AssociateLabelHighlightOnFocus = False
        Me.qtxtData0.AssociateLabelPadding = 0
        Me.qtxtData0.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtData0.AssociateLabelText = Nothing
        Me.qtxtData0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtData0.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtData0.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtData0.ChangeBackColorOnFocus = True
        Me.qtxtData0.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtData0.Editable = False
        Me.qtxtData0.EnforceLowerCase = False
        Me.qtxtData0.EnforceNormalCase = False
        Me.qtxtData0.EnforceUpperCase = False
        Me.qtxtData0.HasAssociateLabel = False
        Me.qtxtData0.Location = New System.Drawing.Point(422, 101)
        Me.qtxtData0.MoneyPrecision = 2
        Me.qtxtData0.Name = "qtxtData0"
        Me.qtxtData0.ReadOnly = True
        Me.qtxtData0.Size = New System.Drawing.Size(295, 20)
        Me.qtxtData0.TabIndex = 4
        '
        'qtxtData1
        '
        Me.qtxtData1.AllowNegativeNumbers = False
        Me.qtxtData1.AssociateLabel = Nothing
        Me.qtxtData1.AssociateLabelAutoSize = False
        Me.qtxtData1.AssociateLabelHighlightOnFocus = False
        Me.qtxtData1.AssociateLabelPadding = 0
        Me.qtxtData1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtData1.AssociateLabelText = Nothing
        Me.qtxtData1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtData1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtData1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtData1.ChangeBackColorOnFocus = True
        Me.qtxtData1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtData1.Editable = False
        Me.qtxtData1.EnforceLowerCase = False
        Me.qtxtData1.EnforceNormalCase = False
        Me.qtxtData1.EnforceUpperCase = False
        Me.qtxtData1.HasAssociateLabel = False
        Me.qtxtData1.Location = New System.Drawing.Point(422, 127)
        Me.qtxtData1.MoneyPrecision = 2
        Me.qtxtData1.Name = "qtxtData1"
        Me.qtxtData1.ReadOnly = True
        Me.qtxtData1.Size = New System.Drawing.Size(295, 20)
        Me.qtxtData1.TabIndex = 5
        '
        'qtxtData2
        '
        Me.qtxtData2.AllowNegativeNumbers = False
        Me.qtxtData2.AssociateLabel = Nothing
        Me.qtxtData2.AssociateLabelAutoSize = False
        Me.qtxtData2.AssociateLabelHighlightOnFocus = False
        Me.qtxtData2.AssociateLabelPadding = 0
        Me.qtxtData2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtData2.AssociateLabelText = Nothing
        Me.qtxtData2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtData2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtData2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtData2.ChangeBackColorOnFocus = True
        Me.qtxtData2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtData2.Editable = False
        Me.qtxtData2.EnforceLowerCase = False
        Me.qtxtData2.EnforceNormalCase = False
        Me.qtxtData2.EnforceUpperCase = False
        Me.qtxtData2.HasAssociateLabel = False
        Me.qtxtData2.Location = New System.Drawing.Point(422, 153)
        Me.qtxtData2.MoneyPrecision = 2
        Me.qtxtData2.Name = "qtxtData2"
        Me.qtxtData2.ReadOnly = True
        Me.qtxtData2.Size = New System.Drawing.Size(295, 20)
        Me.qtxtData2.TabIndex = 6
        '
        'qtxtData3
        '
        Me.qtxtData3.AllowNegativeNumbers = False
        Me.qtxtData3.AssociateLabel = Nothing
        Me.qtxtData3.AssociateLabelAutoSize = False
        Me.qtxtData3.AssociateLabelHighlightOnFocus = False
        Me.qtxtData3.AssociateLabelPadding = 0
        Me.qtxtData3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtData3.AssociateLabelText = Nothing
        Me.qtxtData3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtData3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtData3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtData3.ChangeBackColorOnFocus = True
        Me.qtxtData3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtData3.Editable = False
        Me.qtxtData3.EnforceLowerCase = False
        Me.qtxtData3.EnforceNormalCase = False
        Me.qtxtData3.EnforceUpperCase = False
        Me.qtxtData3.HasAssociateLabel = False
        Me.qtxtData3.Location = New System.Drawing.Point(422, 179)
        Me.qtxtData3.MoneyPrecision = 2
        Me.qtxtData3.Name = "qtxtData3"
        Me.qtxtData3.ReadOnly = True
        Me.qtxtData3.Size = New System.Drawing.Size(295, 20)
        Me.qtxtData3.TabIndex = 7
        '
        'qtxtData4
        '
        Me.qtxtData4.AllowNegativeNumbers = False
        Me.qtxtData4.AssociateLabel = Nothing
        Me.qtxtData4.AssociateLabelAutoSize = False
        Me.qtxtData4.AssociateLabelHighlightOnFocus = False
        Me.qtxtData4.AssociateLabelPadding = 0
        Me.qtxtData4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtData4.AssociateLabelText = Nothing
        Me.qtxtData4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtData4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtData4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtData4.ChangeBackColorOnFocus = True
        Me.qtxtData4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtData4.Editable = False
        Me.qtxtData4.EnforceLowerCase = False
        Me.qtxtData4.EnforceNormalCase = False
        Me.qtxtData4.EnforceUpperCase = False
        Me.qtxtData4.HasAssociateLabel = False
        Me.qtxtData4.Location = New System.Drawing.Point(422, 205)
        Me.qtxtData4.MoneyPrecision = 2
        Me.qtxtData4.Name = "qtxtData4"
        Me.qtxtData4.ReadOnly = True
        Me.qtxtData4.Size = New System.Drawing.Size(295, 20)
        Me.qtxtData4.TabIndex = 8
        '
        'qtxtData5
        '
        Me.qtxtData5.AllowNegativeNumbers = False
        Me.qtxtData5.AssociateLabel = Nothing
        Me.qtxtData5.AssociateLabelAutoSize = False
        Me.qtxtData5.AssociateLabelHighlightOnFocus = False
        Me.qtxtData5.AssociateLabelPadding = 0
        Me.qtxtData5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtData5.AssociateLabelText = Nothing
        Me.qtxtData5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtData5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtData5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtData5.ChangeBackColorOnFocus = True
        Me.qtxtData5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtData5.Editable = False
        Me.qtxtData5.EnforceLowerCase = False
        Me.qtxtData5.EnforceNormalCase = False
        Me.qtxtData5.EnforceUpperCase = False
        Me.qtxtData5.HasAssociateLabel = False
        Me.qtxtData5.Location = New System.Drawing.Point(422, 231)
        Me.qtxtData5.MoneyPrecision = 2
        Me.qtxtData5.Name = "qtxtData5"
        Me.qtxtData5.ReadOnly = True
        Me.qtxtData5.Size = New System.Drawing.Size(295, 20)
        Me.qtxtData5.TabIndex = 9
        '
        'qtxtData6
        '
        Me.qtxtData6.AllowNegativeNumbers = False
        Me.qtxtData6.AssociateLabel = Nothing
        Me.qtxtData6.AssociateLabelAutoSize = False
        Me.qtxtData6.AssociateLabelHighlightOnFocus = False
        Me.qtxtData6.AssociateLabelPadding = 0
        Me.qtxtData6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtData6.AssociateLabelText = Nothing
        Me.qtxtData6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtData6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtData6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtData6.ChangeBackColorOnFocus = True
        Me.qtxtData6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtData6.Editable = False
        Me.qtxtData6.EnforceLowerCase = False
        Me.qtxtData6.EnforceNormalCase = False
        Me.qtxtData6.EnforceUpperCase = False
        Me.qtxtData6.HasAssociateLabel = False
        Me.qtxtData6.Location = New System.Drawing.Point(422, 257)
        Me.qtxtData6.MoneyPrecision = 2
        Me.qtxtData6.Name = "qtxtData6"
        Me.qtxtData6.ReadOnly = True
        Me.qtxtData6.Size = New System.Drawing.Size(295, 20)
        Me.qtxtData6.TabIndex = 10
        '
        'qtxtData7
        '
        Me.qtxtData7.AllowNegativeNumbers = False
        Me.qtxtData7.AssociateLabel = Nothing
        Me.qtxtData7.AssociateLabelAutoSize = False
        Me.qtxtData7.AssociateLabelHighlightOnFocus = False
        Me.qtxtData7.AssociateLabelPadding = 0
        Me.qtxtData7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtData7.AssociateLabelText = Nothing
        Me.qtxtData7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtData7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtData7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtData7.ChangeBackColorOnFocus = True
        Me.qtxtData7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtData7.Editable = False
        Me.qtxtData7.EnforceLowerCase = False
        Me.qtxtData7.EnforceNormalCase = False
        Me.qtxtData7.EnforceUpperCase = False
        Me.qtxtData7.HasAssociateLabel = False
        Me.qtxtData7.Location = New System.Drawing.Point(422, 283)
        Me.qtxtData7.MoneyPrecision = 2
        Me.qtxtData7.Name = "qtxtData7"
        Me.qtxtData7.ReadOnly = True
        Me.qtxtData7.Size = New System.Drawing.Size(295, 20)
        Me.qtxtData7.TabIndex = 11
        '
        'qtxtData8
        '
        Me.qtxtData8.AllowNegativeNumbers = False
        Me.qtxtData8.AssociateLabel = Nothing
        Me.qtxtData8.AssociateLabelAutoSize = False
        Me.qtxtData8.AssociateLabelHighlightOnFocus = False
        Me.qtxtData8.AssociateLabelPadding = 0
        Me.qtxtData8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtData8.AssociateLabelText = Nothing
        Me.qtxtData8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtData8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtData8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtData8.ChangeBackColorOnFocus = True
        Me.qtxtData8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtData8.Editable = False
        Me.qtxtData8.EnforceLowerCase = False
        Me.qtxtData8.EnforceNormalCase = False
        Me.qtxtData8.EnforceUpperCase = False
        Me.qtxtData8.HasAssociateLabel = False
        Me.qtxtData8.Location = New System.Drawing.Point(422, 309)
        Me.qtxtData8.MoneyPrecision = 2
        Me.qtxtData8.Name = "qtxtData8"
        Me.qtxtData8.ReadOnly = True
        Me.qtxtData8.Size = New System.Drawing.Size(295, 20)
        Me.qtxtData8.TabIndex = 12
        '
        'qtxtData9
        '
        Me.qtxtData9.AllowNegativeNumbers = False
        Me.qtxtData9.AssociateLabel = Nothing
        Me.qtxtData9.AssociateLabelAutoSize = False
        Me.qtxtData9.AssociateLabelHighlightOnFocus = False
        Me.qtxtData9.AssociateLabelPadding = 0
        Me.qtxtData9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtData9.AssociateLabelText = Nothing
        Me.qtxtData9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtData9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtData9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtData9.ChangeBackColorOnFocus = True
        Me.qtxtData9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtData9.Editable = False
        Me.qtxtData9.EnforceLowerCase = False
        Me.qtxtData9.EnforceNormalCase = False
        Me.qtxtData9.EnforceUpperCase = False
        Me.qtxtData9.HasAssociateLabel = False
        Me.qtxtData9.Location = New System.Drawing.Point(422, 335)
        Me.qtxtData9.MoneyPrecision = 2
        Me.qtxtData9.Name = "qtxtData9"
        Me.qtxtData9.ReadOnly = True
        Me.qtxtData9.Size = New System.Drawing.Size(295, 20)
        Me.qtxtData9.TabIndex = 13
        '
        'qbtnAdd
        '
        Me.qbtnAdd.DisabledImage = Nothing
        Me.qbtnAdd.DisabledImageFileName = Nothing
        Me.qbtnAdd.EnabledImage = Nothing
        Me.qbtnAdd.EnabledImageFileName = Nothing
        Me.qbtnAdd.HighlightColor = System.Drawing.Color.Blue
        Me.qbtnAdd.HighlightOnMouseHover = True
        Me.qbtnAdd.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.qbtnAdd.HighlightRectOffset = 5
        Me.qbtnAdd.HighlightWidth = 1.0!
        Me.qbtnAdd.Location = New System.Drawing.Point(324, 101)
        Me.qbtnAdd.Name = "qbtnAdd"
        Me.qbtnAdd.Size = New System.Drawing.Size(92, 27)
        Me.qbtnAdd.TabIndex = 2
        Me.qbtnAdd.Text = "Add"
        Me.qbtnAdd.UseVisualStyleBackColor = True
        '
        'qbtnRemove
        '
        Me.qbtnRemove.DisabledImage = Nothing
        Me.qbtnRemove.DisabledImageFileName = Nothing
        Me.qbtnRemove.EnabledImage = Nothing
        Me.qbtnRemove.EnabledImageFileName = Nothing
        Me.qbtnRemove.HighlightColor = System.Drawing.Color.Blue
        Me.qbtnRemove.HighlightOnMouseHover = True
        Me.qbtnRemove.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.qbtnRemove.HighlightRectOffset = 5
        Me.qbtnRemove.HighlightWidth = 1.0!
        Me.qbtnRemove.Location = New System.Drawing.Point(324, 134)
        Me.qbtnRemove.Name = "qbtnRemove"
        Me.qbtnRemove.Size = New System.Drawing.Size(92, 27)
        Me.qbtnRemove.TabIndex = 3
        Me.qbtnRemove.Text = "Remove"
        Me.qbtnRemove.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(729, 24)
        Me.MenuStrip1.TabIndex = 14
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CancelCloseToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'CancelCloseToolStripMenuItem
        '
        Me.CancelCloseToolStripMenuItem.Name = "CancelCloseToolStripMenuItem"
        Me.CancelCloseToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.CancelCloseToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.CancelCloseToolStripMenuItem.Text = "&Cancel / Close"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAcceptData, Me.mnuClearScreen, Me.ToolStripSeparator4, Me.mnuAddSite, Me.mnuRemoveSite, Me.ToolStripSeparator3, Me.mnuPrintScreen})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'mnuAcceptData
        '
        Me.mnuAcceptData.Name = "mnuAcceptData"
        Me.mnuAcceptData.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.mnuAcceptData.Size = New System.Drawing.Size(195, 22)
        Me.mnuAcceptData.Text = "Accept &Data"
        '
        'mnuClearScreen
        '
        Me.mnuClearScreen.Name = "mnuClearScreen"
        Me.mnuClearScreen.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys)
        Me.mnuClearScreen.Size = New System.Drawing.Size(195, 22)
        Me.mnuClearScreen.Text = "&Clear Screen"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(192, 6)
        '
        'mnuAddSite
        '
        Me.mnuAddSite.Name = "mnuAddSite"
        Me.mnuAddSite.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F6), System.Windows.Forms.Keys)
        Me.mnuAddSite.Size = New System.Drawing.Size(195, 22)
        Me.mnuAddSite.Text = "&Add Site"
        '
        'mnuRemoveSite
        '
        Me.mnuRemoveSite.Name = "mnuRemoveSite"
        Me.mnuRemoveSite.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.mnuRemoveSite.Size = New System.Drawing.Size(195, 22)
        Me.mnuRemoveSite.Text = "&Remove Site"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(192, 6)
        '
        'mnuPrintScreen
        '
        Me.mnuPrintScreen.Name = "mnuPrintScreen"
        Me.mnuPrintScreen.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.mnuPrintScreen.Size = New System.Drawing.Size(195, 22)
        Me.mnuPrintScreen.Text = "&Print Screen"
        '
        'Toolbar1
        '
        Me.Toolbar1.AutoSize = False
        Me.Toolbar1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.Toolbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlStrpBttnReturn, Me.tlStrpBttnClose, Me.tlStrpBttnClear, Me.ToolStripSeparator1, Me.tlStrpBttnSortCode, Me.tlStrpBttnSortName, Me.ToolStripSeparator2, Me.tlStrpBttnPrint})
        Me.Toolbar1.Location = New System.Drawing.Point(0, 24)
        Me.Toolbar1.Name = "Toolbar1"
        Me.Toolbar1.Size = New System.Drawing.Size(729, 31)
        Me.Toolbar1.Stretch = True
        Me.Toolbar1.TabIndex = 17
        '
        'tlStrpBttnReturn
        '
        Me.tlStrpBttnReturn.AutoSize = False
        Me.tlStrpBttnReturn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnReturn.Image = CType(resources.GetObject("tlStrpBttnReturn.Image"), System.Drawing.Image)
        Me.tlStrpBttnReturn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnReturn.Name = "tlStrpBttnReturn"
        Me.tlStrpBttnReturn.Size = New System.Drawing.Size(31, 31)
        Me.tlStrpBttnReturn.Text = "Return Codes to Selection [F2]"
        '
        'tlStrpBttnClose
        '
        Me.tlStrpBttnClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnClose.Image = CType(resources.GetObject("tlStrpBttnClose.Image"), System.Drawing.Image)
        Me.tlStrpBttnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnClose.Name = "tlStrpBttnClose"
        Me.tlStrpBttnClose.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnClose.Text = "Close/Cancel [F12]"
        '
        'tlStrpBttnClear
        '
        Me.tlStrpBttnClear.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnClear.Image = CType(resources.GetObject("tlStrpBttnClear.Image"), System.Drawing.Image)
        Me.tlStrpBttnClear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnClear.Name = "tlStrpBttnClear"
        Me.tlStrpBttnClear.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnClear.Text = "Clear Selection [Shift + F2]"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 31)
        '
        'tlStrpBttnSortCode
        '
        Me.tlStrpBttnSortCode.AutoSize = False
        Me.tlStrpBttnSortCode.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnSortCode.Image = CType(resources.GetObject("tlStrpBttnSortCode.Image"), System.Drawing.Image)
        Me.tlStrpBttnSortCode.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnSortCode.Name = "tlStrpBttnSortCode"
        Me.tlStrpBttnSortCode.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnSortCode.Text = "Sort by Code [Ctrl + D]"
        Me.tlStrpBttnSortCode.Visible = False
        '
        'tlStrpBttnSortName
        '
        Me.tlStrpBttnSortName.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnSortName.Image = CType(resources.GetObject("tlStrpBttnSortName.Image"), System.Drawing.Image)
        Me.tlStrpBttnSortName.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnSortName.Name = "tlStrpBttnSortName"
        Me.tlStrpBttnSortName.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnSortName.Text = "Sort by Name [Ctrl + N]"
        Me.tlStrpBttnSortName.Visible = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 31)
        Me.ToolStripSeparator2.Visible = False
        '
        'tlStrpBttnPrint
        '
        Me.tlStrpBttnPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnPrint.Image = CType(resources.GetObject("tlStrpBttnPrint.Image"), System.Drawing.Image)
        Me.tlStrpBttnPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnPrint.Name = "tlStrpBttnPrint"
        Me.tlStrpBttnPrint.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnPrint.Text = "Print Screen [F11]"
        '
        'lstData
        '
        Me.lstData.BackColor = System.Drawing.Color.LemonChiffon
        Me.lstData.FormattingEnabled = True
        Me.lstData.Location = New System.Drawing.Point(12, 101)
        Me.lstData.Name = "lstData"
        Me.lstData.ScrollAlwaysVisible = True
        Me.lstData.Size = New System.Drawing.Size(306, 264)
        Me.lstData.Sorted = True
        Me.lstData.TabIndex = 1
        '
        'frmSiteSel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(729, 442)
        Me.Controls.Add(Me.lstData)
        Me.Controls.Add(Me.Toolbar1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.qbtnRemove)
        Me.Controls.Add(Me.qbtnAdd)
        Me.Controls.Add(Me.qtxtData9)
        Me.Controls.Add(Me.qtxtData8)
        Me.Controls.Add(Me.qtxtData7)
        Me.Controls.Add(Me.qtxtData6)
        Me.Controls.Add(Me.qtxtData5)
        Me.Controls.Add(Me.qtxtData4)
        Me.Controls.Add(Me.qtxtData3)
        Me.Controls.Add(Me.qtxtData2)
        Me.Controls.Add(Me.qtxtData1)
        Me.Controls.Add(Me.qtxtData0)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmSiteSel"
        Me.Text = "Site Selection"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Toolbar1.ResumeLayout(False)
        Me.Toolbar1.PerformLayout()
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
    Friend WithEvents qbtnAdd As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents qbtnRemove As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CancelCloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAcceptData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Toolbar1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tlStrpBttnReturn As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnClear As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnSortCode As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnSortName As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lstData As System.Windows.Forms.ListBox
    Friend WithEvents mnuClearScreen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuAddSite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRemoveSite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuPrintScreen As System.Windows.Forms.ToolStripMenuItem
End Class
