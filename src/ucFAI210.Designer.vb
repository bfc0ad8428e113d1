<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFAI210
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.grpGroupBox = New System.Windows.Forms.GroupBox()
        Me.qtxtFile10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFile9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFile8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFile7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFile6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFile5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFile4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFile3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFile2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblBarcodes = New System.Windows.Forms.Label()
        Me.qtxtFile1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblGroup = New System.Windows.Forms.Label()
        Me.qtxtGroup = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcboUpMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblUpMode = New System.Windows.Forms.Label()
        Me.qcboInvSet = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblInvSet = New System.Windows.Forms.Label()
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.qtxtReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.grpGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpGroupBox.Controls.Add(Me.qtxtFile10)
        Me.grpGroupBox.Controls.Add(Me.qtxtFile9)
        Me.grpGroupBox.Controls.Add(Me.qtxtFile8)
        Me.grpGroupBox.Controls.Add(Me.qtxtFile7)
        Me.grpGroupBox.Controls.Add(Me.qtxtFile6)
        Me.grpGroupBox.Controls.Add(Me.qtxtFile5)
        Me.grpGroupBox.Controls.Add(Me.qtxtFile4)
        Me.grpGroupBox.Controls.Add(Me.qtxtFile3)
        Me.grpGroupBox.Controls.Add(Me.qtxtFile2)
        Me.grpGroupBox.Controls.Add(Me.lblBarcodes)
        Me.grpGroupBox.Controls.Add(Me.qtxtFile1)
        Me.grpGroupBox.Controls.Add(Me.lblGroup)
        Me.grpGroupBox.Controls.Add(Me.qtxtGroup)
        Me.grpGroupBox.Controls.Add(Me.qcboUpMode)
        Me.grpGroupBox.Controls.Add(Me.lblUpMode)
        Me.grpGroupBox.Controls.Add(Me.qcboInvSet)
        Me.grpGroupBox.Controls.Add(Me.lblInvSet)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Location = New System.Drawing.Point(14, 14)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(687, 197)
        Me.grpGroupBox.TabIndex = 2
        Me.grpGroupBox.TabStop = False
        '
        'qtxtFile10
        '
        Me.qtxtFile10.AllowNegativeNumbers = False
        Me.qtxtFile10.AssociateLabel = Nothing
        Me.qtxtFile10.AssociateLabelAutoSize = False
        Me.qtxtFile10.AssociateLabelHighlightOnFocus = False
        Me.qtxtFile10.AssociateLabelPadding = 0
        Me.qtxtFile10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFile10.AssociateLabelText = Nothing
        Me.qtxtFile10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFile10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFile10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFile10.ChangeBackColorOnFocus = True
        Me.qtxtFile10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtFile10.Editable = True
        Me.qtxtFile10.EnforceLowerCase = False
        Me.qtxtFile10.EnforceNormalCase = False
        Me.qtxtFile10.EnforceUpperCase = False
        Me.qtxtFile10.HasAssociateLabel = False
        Me.qtxtFile10.Location = New System.Drawing.Point(507, 75)
        Me.qtxtFile10.MaxLength = 30
        Me.qtxtFile10.MoneyPrecision = 2
        Me.qtxtFile10.Name = "qtxtFile10"
        Me.qtxtFile10.Size = New System.Drawing.Size(71, 20)
        Me.qtxtFile10.TabIndex = 11
        '
        'qtxtFile9
        '
        Me.qtxtFile9.AllowNegativeNumbers = False
        Me.qtxtFile9.AssociateLabel = Nothing
        Me.qtxtFile9.AssociateLabelAutoSize = False
        Me.qtxtFile9.AssociateLabelHighlightOnFocus = False
        Me.qtxtFile9.AssociateLabelPadding = 0
        Me.qtxtFile9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFile9.AssociateLabelText = Nothing
        Me.qtxtFile9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFile9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFile9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFile9.ChangeBackColorOnFocus = True
        Me.qtxtFile9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtFile9.Editable = True
        Me.qtxtFile9.EnforceLowerCase = False
        Me.qtxtFile9.EnforceNormalCase = False
        Me.qtxtFile9.EnforceUpperCase = False
        Me.qtxtFile9.HasAssociateLabel = False
        Me.qtxtFile9.Location = New System.Drawing.Point(430, 75)
        Me.qtxtFile9.MaxLength = 30
        Me.qtxtFile9.MoneyPrecision = 2
        Me.qtxtFile9.Name = "qtxtFile9"
        Me.qtxtFile9.Size = New System.Drawing.Size(71, 20)
        Me.qtxtFile9.TabIndex = 10
        '
        'qtxtFile8
        '
        Me.qtxtFile8.AllowNegativeNumbers = False
        Me.qtxtFile8.AssociateLabel = Nothing
        Me.qtxtFile8.AssociateLabelAutoSize = False
        Me.qtxtFile8.AssociateLabelHighlightOnFocus = False
        Me.qtxtFile8.AssociateLabelPadding = 0
        Me.qtxtFile8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFile8.AssociateLabelText = Nothing
        Me.qtxtFile8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFile8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFile8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFile8.ChangeBackColorOnFocus = True
        Me.qtxtFile8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtFile8.Editable = True
        Me.qtxtFile8.EnforceLowerCase = False
        Me.qtxtFile8.EnforceNormalCase = False
        Me.qtxtFile8.EnforceUpperCase = False
        Me.qtxtFile8.HasAssociateLabel = False
        Me.qtxtFile8.Location = New System.Drawing.Point(353, 75)
        Me.qtxtFile8.MaxLength = 30
        Me.qtxtFile8.MoneyPrecision = 2
        Me.qtxtFile8.Name = "qtxtFile8"
        Me.qtxtFile8.Size = New System.Drawing.Size(71, 20)
        Me.qtxtFile8.TabIndex = 9
        '
        'qtxtFile7
        '
        Me.qtxtFile7.AllowNegativeNumbers = False
        Me.qtxtFile7.AssociateLabel = Nothing
        Me.qtxtFile7.AssociateLabelAutoSize = False
        Me.qtxtFile7.AssociateLabelHighlightOnFocus = False
        Me.qtxtFile7.AssociateLabelPadding = 0
        Me.qtxtFile7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFile7.AssociateLabelText = Nothing
        Me.qtxtFile7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFile7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFile7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFile7.ChangeBackColorOnFocus = True
        Me.qtxtFile7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtFile7.Editable = True
        Me.qtxtFile7.EnforceLowerCase = False
        Me.qtxtFile7.EnforceNormalCase = False
        Me.qtxtFile7.EnforceUpperCase = False
        Me.qtxtFile7.HasAssociateLabel = False
        Me.qtxtFile7.Location = New System.Drawing.Point(276, 75)
        Me.qtxtFile7.MaxLength = 30
        Me.qtxtFile7.MoneyPrecision = 2
        Me.qtxtFile7.Name = "qtxtFile7"
        Me.qtxtFile7.Size = New System.Drawing.Size(71, 20)
        Me.qtxtFile7.TabIndex = 8
        '
        'qtxtFile6
        '
        Me.qtxtFile6.AllowNegativeNumbers = False
        Me.qtxtFile6.AssociateLabel = Nothing
        Me.qtxtFile6.AssociateLabelAutoSize = False
        Me.qtxtFile6.AssociateLabelHighlightOnFocus = False
        Me.qtxtFile6.AssociateLabelPadding = 0
        Me.qtxtFile6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFile6.AssociateLabelText = Nothing
        Me.qtxtFile6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFile6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFile6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFile6.ChangeBackColorOnFocus = True
        Me.qtxtFile6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtFile6.Editable = True
        Me.qtxtFile6.EnforceLowerCase = False
        Me.qtxtFile6.EnforceNormalCase = False
        Me.qtxtFile6.EnforceUpperCase = False
        Me.qtxtFile6.HasAssociateLabel = False
        Me.qtxtFile6.Location = New System.Drawing.Point(199, 75)
        Me.qtxtFile6.MaxLength = 30
        Me.qtxtFile6.MoneyPrecision = 2
        Me.qtxtFile6.Name = "qtxtFile6"
        Me.qtxtFile6.Size = New System.Drawing.Size(71, 20)
        Me.qtxtFile6.TabIndex = 7
        '
        'qtxtFile5
        '
        Me.qtxtFile5.AllowNegativeNumbers = False
        Me.qtxtFile5.AssociateLabel = Nothing
        Me.qtxtFile5.AssociateLabelAutoSize = False
        Me.qtxtFile5.AssociateLabelHighlightOnFocus = False
        Me.qtxtFile5.AssociateLabelPadding = 0
        Me.qtxtFile5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFile5.AssociateLabelText = Nothing
        Me.qtxtFile5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFile5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFile5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFile5.ChangeBackColorOnFocus = True
        Me.qtxtFile5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtFile5.Editable = True
        Me.qtxtFile5.EnforceLowerCase = False
        Me.qtxtFile5.EnforceNormalCase = False
        Me.qtxtFile5.EnforceUpperCase = False
        Me.qtxtFile5.HasAssociateLabel = False
        Me.qtxtFile5.Location = New System.Drawing.Point(507, 49)
        Me.qtxtFile5.MaxLength = 30
        Me.qtxtFile5.MoneyPrecision = 2
        Me.qtxtFile5.Name = "qtxtFile5"
        Me.qtxtFile5.Size = New System.Drawing.Size(71, 20)
        Me.qtxtFile5.TabIndex = 6
        '
        'qtxtFile4
        '
        Me.qtxtFile4.AllowNegativeNumbers = False
        Me.qtxtFile4.AssociateLabel = Nothing
        Me.qtxtFile4.AssociateLabelAutoSize = False
        Me.qtxtFile4.AssociateLabelHighlightOnFocus = False
        Me.qtxtFile4.AssociateLabelPadding = 0
        Me.qtxtFile4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFile4.AssociateLabelText = Nothing
        Me.qtxtFile4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFile4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFile4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFile4.ChangeBackColorOnFocus = True
        Me.qtxtFile4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtFile4.Editable = True
        Me.qtxtFile4.EnforceLowerCase = False
        Me.qtxtFile4.EnforceNormalCase = False
        Me.qtxtFile4.EnforceUpperCase = False
        Me.qtxtFile4.HasAssociateLabel = False
        Me.qtxtFile4.Location = New System.Drawing.Point(430, 49)
        Me.qtxtFile4.MaxLength = 30
        Me.qtxtFile4.MoneyPrecision = 2
        Me.qtxtFile4.Name = "qtxtFile4"
        Me.qtxtFile4.Size = New System.Drawing.Size(71, 20)
        Me.qtxtFile4.TabIndex = 5
        '
        'qtxtFile3
        '
        Me.qtxtFile3.AllowNegativeNumbers = False
        Me.qtxtFile3.AssociateLabel = Nothing
        Me.qtxtFile3.AssociateLabelAutoSize = False
        Me.qtxtFile3.AssociateLabelHighlightOnFocus = False
        Me.qtxtFile3.AssociateLabelPadding = 0
        Me.qtxtFile3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFile3.AssociateLabelText = Nothing
        Me.qtxtFile3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFile3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFile3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFile3.ChangeBackColorOnFocus = True
        Me.qtxtFile3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtFile3.Editable = True
        Me.qtxtFile3.EnforceLowerCase = False
        Me.qtxtFile3.EnforceNormalCase = False
        Me.qtxtFile3.EnforceUpperCase = False
        Me.qtxtFile3.HasAssociateLabel = False
        Me.qtxtFile3.Location = New System.Drawing.Point(353, 49)
        Me.qtxtFile3.MaxLength = 30
        Me.qtxtFile3.MoneyPrecision = 2
        Me.qtxtFile3.Name = "qtxtFile3"
        Me.qtxtFile3.Size = New System.Drawing.Size(71, 20)
        Me.qtxtFile3.TabIndex = 4
        '
        'qtxtFile2
        '
        Me.qtxtFile2.AllowNegativeNumbers = False
        Me.qtxtFile2.AssociateLabel = Nothing
        Me.qtxtFile2.AssociateLabelAutoSize = False
        Me.qtxtFile2.AssociateLabelHighlightOnFocus = False
        Me.qtxtFile2.AssociateLabelPadding = 0
        Me.qtxtFile2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFile2.AssociateLabelText = Nothing
        Me.qtxtFile2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFile2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFile2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFile2.ChangeBackColorOnFocus = True
        Me.qtxtFile2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtFile2.Editable = True
        Me.qtxtFile2.EnforceLowerCase = False
        Me.qtxtFile2.EnforceNormalCase = False
        Me.qtxtFile2.EnforceUpperCase = False
        Me.qtxtFile2.HasAssociateLabel = False
        Me.qtxtFile2.Location = New System.Drawing.Point(276, 49)
        Me.qtxtFile2.MaxLength = 30
        Me.qtxtFile2.MoneyPrecision = 2
        Me.qtxtFile2.Name = "qtxtFile2"
        Me.qtxtFile2.Size = New System.Drawing.Size(71, 20)
        Me.qtxtFile2.TabIndex = 3
        '
        'lblBarcodes
        '
        Me.lblBarcodes.AutoSize = True
        Me.lblBarcodes.Location = New System.Drawing.Point(108, 52)
        Me.lblBarcodes.Name = "lblBarcodes"
        Me.lblBarcodes.Size = New System.Drawing.Size(83, 13)
        Me.lblBarcodes.TabIndex = 75
        Me.lblBarcodes.Text = "Barcode File(s) :"
        '
        'qtxtFile1
        '
        Me.qtxtFile1.AllowNegativeNumbers = False
        Me.qtxtFile1.AssociateLabel = Nothing
        Me.qtxtFile1.AssociateLabelAutoSize = False
        Me.qtxtFile1.AssociateLabelHighlightOnFocus = False
        Me.qtxtFile1.AssociateLabelPadding = 0
        Me.qtxtFile1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFile1.AssociateLabelText = Nothing
        Me.qtxtFile1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFile1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFile1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFile1.ChangeBackColorOnFocus = True
        Me.qtxtFile1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtFile1.Editable = True
        Me.qtxtFile1.EnforceLowerCase = False
        Me.qtxtFile1.EnforceNormalCase = False
        Me.qtxtFile1.EnforceUpperCase = False
        Me.qtxtFile1.HasAssociateLabel = False
        Me.qtxtFile1.Location = New System.Drawing.Point(199, 49)
        Me.qtxtFile1.MaxLength = 30
        Me.qtxtFile1.MoneyPrecision = 2
        Me.qtxtFile1.Name = "qtxtFile1"
        Me.qtxtFile1.Size = New System.Drawing.Size(71, 20)
        Me.qtxtFile1.TabIndex = 2
        '
        'lblGroup
        '
        Me.lblGroup.AutoSize = True
        Me.lblGroup.Location = New System.Drawing.Point(149, 105)
        Me.lblGroup.Name = "lblGroup"
        Me.lblGroup.Size = New System.Drawing.Size(42, 13)
        Me.lblGroup.TabIndex = 73
        Me.lblGroup.Text = "Group :"
        '
        'qtxtGroup
        '
        Me.qtxtGroup.AllowNegativeNumbers = False
        Me.qtxtGroup.AssociateLabel = Nothing
        Me.qtxtGroup.AssociateLabelAutoSize = False
        Me.qtxtGroup.AssociateLabelHighlightOnFocus = False
        Me.qtxtGroup.AssociateLabelPadding = 0
        Me.qtxtGroup.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtGroup.AssociateLabelText = Nothing
        Me.qtxtGroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGroup.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGroup.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtGroup.ChangeBackColorOnFocus = True
        Me.qtxtGroup.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtGroup.Editable = True
        Me.qtxtGroup.EnforceLowerCase = False
        Me.qtxtGroup.EnforceNormalCase = False
        Me.qtxtGroup.EnforceUpperCase = False
        Me.qtxtGroup.HasAssociateLabel = False
        Me.qtxtGroup.Location = New System.Drawing.Point(199, 101)
        Me.qtxtGroup.MaxLength = 30
        Me.qtxtGroup.MoneyPrecision = 2
        Me.qtxtGroup.Name = "qtxtGroup"
        Me.qtxtGroup.Size = New System.Drawing.Size(59, 20)
        Me.qtxtGroup.TabIndex = 12
        '
        'qcboUpMode
        '
        Me.qcboUpMode.AssociateLabel = Nothing
        Me.qcboUpMode.AssociateLabelAutoSize = False
        Me.qcboUpMode.AssociateLabelHighlightOnFocus = False
        Me.qcboUpMode.AssociateLabelPadding = 0
        Me.qcboUpMode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboUpMode.AssociateLabelText = Nothing
        Me.qcboUpMode.BackColor = System.Drawing.Color.White
        Me.qcboUpMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboUpMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboUpMode.Editable = True
        Me.qcboUpMode.FormattingEnabled = True
        Me.qcboUpMode.GrowOnGotFocus = False
        Me.qcboUpMode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboUpMode.HasAssociateLabel = False
        Me.qcboUpMode.IsMasterFile = False
        Me.qcboUpMode.ItemHeight = 13
        Me.qcboUpMode.Items.AddRange(New Object() {"1 - Report only", "2 - Update and report"})
        Me.qcboUpMode.Location = New System.Drawing.Point(199, 157)
        Me.qcboUpMode.Name = "qcboUpMode"
        Me.qcboUpMode.Size = New System.Drawing.Size(147, 21)
        Me.qcboUpMode.TabIndex = 14
        Me.qcboUpMode.Tag = "R"
        '
        'lblUpMode
        '
        Me.lblUpMode.AutoSize = True
        Me.lblUpMode.Location = New System.Drawing.Point(113, 161)
        Me.lblUpMode.Name = "lblUpMode"
        Me.lblUpMode.Size = New System.Drawing.Size(78, 13)
        Me.lblUpMode.TabIndex = 71
        Me.lblUpMode.Text = "Update Mode :"
        '
        'qcboInvSet
        '
        Me.qcboInvSet.AssociateLabel = Nothing
        Me.qcboInvSet.AssociateLabelAutoSize = False
        Me.qcboInvSet.AssociateLabelHighlightOnFocus = False
        Me.qcboInvSet.AssociateLabelPadding = 0
        Me.qcboInvSet.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboInvSet.AssociateLabelText = Nothing
        Me.qcboInvSet.BackColor = System.Drawing.Color.White
        Me.qcboInvSet.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboInvSet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboInvSet.Editable = True
        Me.qcboInvSet.FormattingEnabled = True
        Me.qcboInvSet.GrowOnGotFocus = False
        Me.qcboInvSet.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboInvSet.HasAssociateLabel = False
        Me.qcboInvSet.IsMasterFile = False
        Me.qcboInvSet.Location = New System.Drawing.Point(199, 127)
        Me.qcboInvSet.Name = "qcboInvSet"
        Me.qcboInvSet.Size = New System.Drawing.Size(257, 21)
        Me.qcboInvSet.Sorted = True
        Me.qcboInvSet.TabIndex = 13
        '
        'lblInvSet
        '
        Me.lblInvSet.AutoSize = True
        Me.lblInvSet.Location = New System.Drawing.Point(115, 131)
        Me.lblInvSet.Name = "lblInvSet"
        Me.lblInvSet.Size = New System.Drawing.Size(76, 13)
        Me.lblInvSet.TabIndex = 66
        Me.lblInvSet.Text = "Inventory Set :"
        '
        'lblReptName
        '
        Me.lblReptName.AutoSize = True
        Me.lblReptName.Location = New System.Drawing.Point(123, 25)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(68, 13)
        Me.lblReptName.TabIndex = 62
        Me.lblReptName.Text = "Report Title :"
        '
        'qtxtReportName
        '
        Me.qtxtReportName.AllowNegativeNumbers = False
        Me.qtxtReportName.AssociateLabel = Nothing
        Me.qtxtReportName.AssociateLabelAutoSize = False
        Me.qtxtReportName.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportName.AssociateLabelPadding = 0
        Me.qtxtReportName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtReportName.AssociateLabelText = Nothing
        Me.qtxtReportName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportName.ChangeBackColorOnFocus = True
        Me.qtxtReportName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtReportName.Editable = True
        Me.qtxtReportName.EnforceLowerCase = False
        Me.qtxtReportName.EnforceNormalCase = False
        Me.qtxtReportName.EnforceUpperCase = False
        Me.qtxtReportName.HasAssociateLabel = False
        Me.qtxtReportName.Location = New System.Drawing.Point(199, 21)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = 2
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReportName.TabIndex = 1
        '
        'ucFAI210
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucFAI210"
        Me.Size = New System.Drawing.Size(715, 225)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents qtxtReportName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcboInvSet As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblInvSet As System.Windows.Forms.Label
    Friend WithEvents qcboUpMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblUpMode As System.Windows.Forms.Label
    Friend WithEvents qtxtFile10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtFile9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtFile8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtFile7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtFile6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtFile5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtFile4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtFile3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtFile2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblBarcodes As System.Windows.Forms.Label
    Friend WithEvents qtxtFile1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblGroup As System.Windows.Forms.Label
    Friend WithEvents qtxtGroup As TELTANORSystem.GUI.Controls.TELTANORTextBox
End Class
