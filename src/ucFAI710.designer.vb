<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFAI710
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
        Me.grpGroupBox = New System.Windows.Forms.GroupBox
        Me.grpInvSets = New System.Windows.Forms.GroupBox
        Me.qtxtSet10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSet09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSet08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSet07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSet06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSet05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSet04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSet03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSet02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSet01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qbtnSetSel = New TELTANORSystem.GUI.Controls.TELTANORCommandButton
        Me.qcboLost = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.lblLost = New System.Windows.Forms.Label
        Me.qcboTransferred = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.lblTransferred = New System.Windows.Forms.Label
        Me.qcboResolved = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.lblResolved = New System.Windows.Forms.Label
        Me.qcboAdded = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.lblAdded = New System.Windows.Forms.Label
        Me.qcboSortSeq = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.lblSortSeq = New System.Windows.Forms.Label
        Me.lblReptName = New System.Windows.Forms.Label
        Me.qtxtReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.grpGroupBox.SuspendLayout()
        Me.grpInvSets.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpGroupBox.Controls.Add(Me.grpInvSets)
        Me.grpGroupBox.Controls.Add(Me.qcboLost)
        Me.grpGroupBox.Controls.Add(Me.lblLost)
        Me.grpGroupBox.Controls.Add(Me.qcboTransferred)
        Me.grpGroupBox.Controls.Add(Me.lblTransferred)
        Me.grpGroupBox.Controls.Add(Me.qcboResolved)
        Me.grpGroupBox.Controls.Add(Me.lblResolved)
        Me.grpGroupBox.Controls.Add(Me.qcboAdded)
        Me.grpGroupBox.Controls.Add(Me.lblAdded)
        Me.grpGroupBox.Controls.Add(Me.qcboSortSeq)
        Me.grpGroupBox.Controls.Add(Me.lblSortSeq)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Location = New System.Drawing.Point(14, 14)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(647, 259)
        Me.grpGroupBox.TabIndex = 2
        Me.grpGroupBox.TabStop = False
        '
        'grpInvSets
        '
        Me.grpInvSets.Controls.Add(Me.qtxtSet10)
        Me.grpInvSets.Controls.Add(Me.qtxtSet09)
        Me.grpInvSets.Controls.Add(Me.qtxtSet08)
        Me.grpInvSets.Controls.Add(Me.qtxtSet07)
        Me.grpInvSets.Controls.Add(Me.qtxtSet06)
        Me.grpInvSets.Controls.Add(Me.qtxtSet05)
        Me.grpInvSets.Controls.Add(Me.qtxtSet04)
        Me.grpInvSets.Controls.Add(Me.qtxtSet03)
        Me.grpInvSets.Controls.Add(Me.qtxtSet02)
        Me.grpInvSets.Controls.Add(Me.qtxtSet01)
        Me.grpInvSets.Controls.Add(Me.qbtnSetSel)
        Me.grpInvSets.Location = New System.Drawing.Point(23, 73)
        Me.grpInvSets.Name = "grpInvSets"
        Me.grpInvSets.Size = New System.Drawing.Size(601, 52)
        Me.grpInvSets.TabIndex = 236
        Me.grpInvSets.TabStop = False
        Me.grpInvSets.Text = "Inventory Sets"
        '
        'qtxtSet10
        '
        Me.qtxtSet10.AllowNegativeNumbers = False
        Me.qtxtSet10.AssociateLabel = Nothing
        Me.qtxtSet10.AssociateLabelAutoSize = False
        Me.qtxtSet10.AssociateLabelHighlightOnFocus = False
        Me.qtxtSet10.AssociateLabelPadding = 0
        Me.qtxtSet10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSet10.AssociateLabelText = Nothing
        Me.qtxtSet10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSet10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSet10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSet10.ChangeBackColorOnFocus = True
        Me.qtxtSet10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtSet10.Editable = False
        Me.qtxtSet10.EnforceLowerCase = False
        Me.qtxtSet10.EnforceNormalCase = False
        Me.qtxtSet10.EnforceUpperCase = False
        Me.qtxtSet10.HasAssociateLabel = False
        Me.qtxtSet10.Location = New System.Drawing.Point(545, 20)
        Me.qtxtSet10.MaxLength = 4
        Me.qtxtSet10.MoneyPrecision = 2
        Me.qtxtSet10.Name = "qtxtSet10"
        Me.qtxtSet10.ReadOnly = True
        Me.qtxtSet10.Size = New System.Drawing.Size(47, 20)
        Me.qtxtSet10.TabIndex = 254
        Me.qtxtSet10.TabStop = False
        '
        'qtxtSet09
        '
        Me.qtxtSet09.AllowNegativeNumbers = False
        Me.qtxtSet09.AssociateLabel = Nothing
        Me.qtxtSet09.AssociateLabelAutoSize = False
        Me.qtxtSet09.AssociateLabelHighlightOnFocus = False
        Me.qtxtSet09.AssociateLabelPadding = 0
        Me.qtxtSet09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSet09.AssociateLabelText = Nothing
        Me.qtxtSet09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSet09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSet09.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSet09.ChangeBackColorOnFocus = True
        Me.qtxtSet09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtSet09.Editable = False
        Me.qtxtSet09.EnforceLowerCase = False
        Me.qtxtSet09.EnforceNormalCase = False
        Me.qtxtSet09.EnforceUpperCase = False
        Me.qtxtSet09.HasAssociateLabel = False
        Me.qtxtSet09.Location = New System.Drawing.Point(493, 20)
        Me.qtxtSet09.MaxLength = 4
        Me.qtxtSet09.MoneyPrecision = 2
        Me.qtxtSet09.Name = "qtxtSet09"
        Me.qtxtSet09.ReadOnly = True
        Me.qtxtSet09.Size = New System.Drawing.Size(47, 20)
        Me.qtxtSet09.TabIndex = 253
        Me.qtxtSet09.TabStop = False
        '
        'qtxtSet08
        '
        Me.qtxtSet08.AllowNegativeNumbers = False
        Me.qtxtSet08.AssociateLabel = Nothing
        Me.qtxtSet08.AssociateLabelAutoSize = False
        Me.qtxtSet08.AssociateLabelHighlightOnFocus = False
        Me.qtxtSet08.AssociateLabelPadding = 0
        Me.qtxtSet08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSet08.AssociateLabelText = Nothing
        Me.qtxtSet08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSet08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSet08.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSet08.ChangeBackColorOnFocus = True
        Me.qtxtSet08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtSet08.Editable = False
        Me.qtxtSet08.EnforceLowerCase = False
        Me.qtxtSet08.EnforceNormalCase = False
        Me.qtxtSet08.EnforceUpperCase = False
        Me.qtxtSet08.HasAssociateLabel = False
        Me.qtxtSet08.Location = New System.Drawing.Point(441, 20)
        Me.qtxtSet08.MaxLength = 4
        Me.qtxtSet08.MoneyPrecision = 2
        Me.qtxtSet08.Name = "qtxtSet08"
        Me.qtxtSet08.ReadOnly = True
        Me.qtxtSet08.Size = New System.Drawing.Size(47, 20)
        Me.qtxtSet08.TabIndex = 252
        Me.qtxtSet08.TabStop = False
        '
        'qtxtSet07
        '
        Me.qtxtSet07.AllowNegativeNumbers = False
        Me.qtxtSet07.AssociateLabel = Nothing
        Me.qtxtSet07.AssociateLabelAutoSize = False
        Me.qtxtSet07.AssociateLabelHighlightOnFocus = False
        Me.qtxtSet07.AssociateLabelPadding = 0
        Me.qtxtSet07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSet07.AssociateLabelText = Nothing
        Me.qtxtSet07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSet07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSet07.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSet07.ChangeBackColorOnFocus = True
        Me.qtxtSet07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtSet07.Editable = False
        Me.qtxtSet07.EnforceLowerCase = False
        Me.qtxtSet07.EnforceNormalCase = False
        Me.qtxtSet07.EnforceUpperCase = False
        Me.qtxtSet07.HasAssociateLabel = False
        Me.qtxtSet07.Location = New System.Drawing.Point(389, 20)
        Me.qtxtSet07.MaxLength = 4
        Me.qtxtSet07.MoneyPrecision = 2
        Me.qtxtSet07.Name = "qtxtSet07"
        Me.qtxtSet07.ReadOnly = True
        Me.qtxtSet07.Size = New System.Drawing.Size(47, 20)
        Me.qtxtSet07.TabIndex = 251
        Me.qtxtSet07.TabStop = False
        '
        'qtxtSet06
        '
        Me.qtxtSet06.AllowNegativeNumbers = False
        Me.qtxtSet06.AssociateLabel = Nothing
        Me.qtxtSet06.AssociateLabelAutoSize = False
        Me.qtxtSet06.AssociateLabelHighlightOnFocus = False
        Me.qtxtSet06.AssociateLabelPadding = 0
        Me.qtxtSet06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSet06.AssociateLabelText = Nothing
        Me.qtxtSet06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSet06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSet06.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSet06.ChangeBackColorOnFocus = True
        Me.qtxtSet06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtSet06.Editable = False
        Me.qtxtSet06.EnforceLowerCase = False
        Me.qtxtSet06.EnforceNormalCase = False
        Me.qtxtSet06.EnforceUpperCase = False
        Me.qtxtSet06.HasAssociateLabel = False
        Me.qtxtSet06.Location = New System.Drawing.Point(337, 20)
        Me.qtxtSet06.MaxLength = 4
        Me.qtxtSet06.MoneyPrecision = 2
        Me.qtxtSet06.Name = "qtxtSet06"
        Me.qtxtSet06.ReadOnly = True
        Me.qtxtSet06.Size = New System.Drawing.Size(47, 20)
        Me.qtxtSet06.TabIndex = 250
        Me.qtxtSet06.TabStop = False
        '
        'qtxtSet05
        '
        Me.qtxtSet05.AllowNegativeNumbers = False
        Me.qtxtSet05.AssociateLabel = Nothing
        Me.qtxtSet05.AssociateLabelAutoSize = False
        Me.qtxtSet05.AssociateLabelHighlightOnFocus = False
        Me.qtxtSet05.AssociateLabelPadding = 0
        Me.qtxtSet05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSet05.AssociateLabelText = Nothing
        Me.qtxtSet05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSet05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSet05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSet05.ChangeBackColorOnFocus = True
        Me.qtxtSet05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtSet05.Editable = False
        Me.qtxtSet05.EnforceLowerCase = False
        Me.qtxtSet05.EnforceNormalCase = False
        Me.qtxtSet05.EnforceUpperCase = False
        Me.qtxtSet05.HasAssociateLabel = False
        Me.qtxtSet05.Location = New System.Drawing.Point(285, 20)
        Me.qtxtSet05.MaxLength = 4
        Me.qtxtSet05.MoneyPrecision = 2
        Me.qtxtSet05.Name = "qtxtSet05"
        Me.qtxtSet05.ReadOnly = True
        Me.qtxtSet05.Size = New System.Drawing.Size(47, 20)
        Me.qtxtSet05.TabIndex = 249
        Me.qtxtSet05.TabStop = False
        '
        'qtxtSet04
        '
        Me.qtxtSet04.AllowNegativeNumbers = False
        Me.qtxtSet04.AssociateLabel = Nothing
        Me.qtxtSet04.AssociateLabelAutoSize = False
        Me.qtxtSet04.AssociateLabelHighlightOnFocus = False
        Me.qtxtSet04.AssociateLabelPadding = 0
        Me.qtxtSet04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSet04.AssociateLabelText = Nothing
        Me.qtxtSet04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSet04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSet04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSet04.ChangeBackColorOnFocus = True
        Me.qtxtSet04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtSet04.Editable = False
        Me.qtxtSet04.EnforceLowerCase = False
        Me.qtxtSet04.EnforceNormalCase = False
        Me.qtxtSet04.EnforceUpperCase = False
        Me.qtxtSet04.HasAssociateLabel = False
        Me.qtxtSet04.Location = New System.Drawing.Point(233, 20)
        Me.qtxtSet04.MaxLength = 4
        Me.qtxtSet04.MoneyPrecision = 2
        Me.qtxtSet04.Name = "qtxtSet04"
        Me.qtxtSet04.ReadOnly = True
        Me.qtxtSet04.Size = New System.Drawing.Size(47, 20)
        Me.qtxtSet04.TabIndex = 248
        Me.qtxtSet04.TabStop = False
        '
        'qtxtSet03
        '
        Me.qtxtSet03.AllowNegativeNumbers = False
        Me.qtxtSet03.AssociateLabel = Nothing
        Me.qtxtSet03.AssociateLabelAutoSize = False
        Me.qtxtSet03.AssociateLabelHighlightOnFocus = False
        Me.qtxtSet03.AssociateLabelPadding = 0
        Me.qtxtSet03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSet03.AssociateLabelText = Nothing
        Me.qtxtSet03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSet03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSet03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSet03.ChangeBackColorOnFocus = True
        Me.qtxtSet03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtSet03.Editable = False
        Me.qtxtSet03.EnforceLowerCase = False
        Me.qtxtSet03.EnforceNormalCase = False
        Me.qtxtSet03.EnforceUpperCase = False
        Me.qtxtSet03.HasAssociateLabel = False
        Me.qtxtSet03.Location = New System.Drawing.Point(181, 20)
        Me.qtxtSet03.MaxLength = 4
        Me.qtxtSet03.MoneyPrecision = 2
        Me.qtxtSet03.Name = "qtxtSet03"
        Me.qtxtSet03.ReadOnly = True
        Me.qtxtSet03.Size = New System.Drawing.Size(47, 20)
        Me.qtxtSet03.TabIndex = 247
        Me.qtxtSet03.TabStop = False
        '
        'qtxtSet02
        '
        Me.qtxtSet02.AllowNegativeNumbers = False
        Me.qtxtSet02.AssociateLabel = Nothing
        Me.qtxtSet02.AssociateLabelAutoSize = False
        Me.qtxtSet02.AssociateLabelHighlightOnFocus = False
        Me.qtxtSet02.AssociateLabelPadding = 0
        Me.qtxtSet02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSet02.AssociateLabelText = Nothing
        Me.qtxtSet02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSet02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSet02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSet02.ChangeBackColorOnFocus = True
        Me.qtxtSet02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtSet02.Editable = False
        Me.qtxtSet02.EnforceLowerCase = False
        Me.qtxtSet02.EnforceNormalCase = False
        Me.qtxtSet02.EnforceUpperCase = False
        Me.qtxtSet02.HasAssociateLabel = False
        Me.qtxtSet02.Location = New System.Drawing.Point(129, 20)
        Me.qtxtSet02.MaxLength = 4
        Me.qtxtSet02.MoneyPrecision = 2
        Me.qtxtSet02.Name = "qtxtSet02"
        Me.qtxtSet02.ReadOnly = True
        Me.qtxtSet02.Size = New System.Drawing.Size(47, 20)
        Me.qtxtSet02.TabIndex = 246
        Me.qtxtSet02.TabStop = False
        '
        'qtxtSet01
        '
        Me.qtxtSet01.AllowNegativeNumbers = False
        Me.qtxtSet01.AssociateLabel = Nothing
        Me.qtxtSet01.AssociateLabelAutoSize = False
        Me.qtxtSet01.AssociateLabelHighlightOnFocus = False
        Me.qtxtSet01.AssociateLabelPadding = 0
        Me.qtxtSet01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSet01.AssociateLabelText = Nothing
        Me.qtxtSet01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSet01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSet01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSet01.ChangeBackColorOnFocus = True
        Me.qtxtSet01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtSet01.Editable = False
        Me.qtxtSet01.EnforceLowerCase = False
        Me.qtxtSet01.EnforceNormalCase = False
        Me.qtxtSet01.EnforceUpperCase = False
        Me.qtxtSet01.HasAssociateLabel = False
        Me.qtxtSet01.Location = New System.Drawing.Point(75, 20)
        Me.qtxtSet01.MaxLength = 4
        Me.qtxtSet01.MoneyPrecision = 2
        Me.qtxtSet01.Name = "qtxtSet01"
        Me.qtxtSet01.ReadOnly = True
        Me.qtxtSet01.Size = New System.Drawing.Size(47, 20)
        Me.qtxtSet01.TabIndex = 245
        Me.qtxtSet01.TabStop = False
        '
        'qbtnSetSel
        '
        Me.qbtnSetSel.DisabledImage = Nothing
        Me.qbtnSetSel.DisabledImageFileName = Nothing
        Me.qbtnSetSel.EnabledImage = Nothing
        Me.qbtnSetSel.EnabledImageFileName = Nothing
        Me.qbtnSetSel.HighlightColor = System.Drawing.Color.Blue
        Me.qbtnSetSel.HighlightOnMouseHover = True
        Me.qbtnSetSel.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.qbtnSetSel.HighlightRectOffset = 5
        Me.qbtnSetSel.HighlightWidth = 1.0!
        Me.qbtnSetSel.Location = New System.Drawing.Point(15, 19)
        Me.qbtnSetSel.Name = "qbtnSetSel"
        Me.qbtnSetSel.Size = New System.Drawing.Size(54, 21)
        Me.qbtnSetSel.TabIndex = 3
        Me.qbtnSetSel.Text = "Select"
        Me.qbtnSetSel.UseVisualStyleBackColor = True
        '
        'qcboLost
        '
        Me.qcboLost.AssociateLabel = Nothing
        Me.qcboLost.AssociateLabelAutoSize = False
        Me.qcboLost.AssociateLabelHighlightOnFocus = False
        Me.qcboLost.AssociateLabelPadding = 0
        Me.qcboLost.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboLost.AssociateLabelText = Nothing
        Me.qcboLost.BackColor = System.Drawing.Color.White
        Me.qcboLost.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboLost.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboLost.Editable = True
        Me.qcboLost.FormattingEnabled = True
        Me.qcboLost.GrowOnGotFocus = False
        Me.qcboLost.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboLost.HasAssociateLabel = False
        Me.qcboLost.IsMasterFile = False
        Me.qcboLost.Items.AddRange(New Object() {"Y - Yes", "N - No", "B - Both"})
        Me.qcboLost.Location = New System.Drawing.Point(268, 218)
        Me.qcboLost.Name = "qcboLost"
        Me.qcboLost.Size = New System.Drawing.Size(147, 21)
        Me.qcboLost.TabIndex = 7
        Me.qcboLost.Tag = "R"
        '
        'lblLost
        '
        Me.lblLost.AutoSize = True
        Me.lblLost.Location = New System.Drawing.Point(195, 222)
        Me.lblLost.Name = "lblLost"
        Me.lblLost.Size = New System.Drawing.Size(67, 13)
        Me.lblLost.TabIndex = 113
        Me.lblLost.Text = "Assets Lost :"
        Me.lblLost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboTransferred
        '
        Me.qcboTransferred.AssociateLabel = Nothing
        Me.qcboTransferred.AssociateLabelAutoSize = False
        Me.qcboTransferred.AssociateLabelHighlightOnFocus = False
        Me.qcboTransferred.AssociateLabelPadding = 0
        Me.qcboTransferred.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboTransferred.AssociateLabelText = Nothing
        Me.qcboTransferred.BackColor = System.Drawing.Color.White
        Me.qcboTransferred.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboTransferred.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboTransferred.Editable = True
        Me.qcboTransferred.FormattingEnabled = True
        Me.qcboTransferred.GrowOnGotFocus = False
        Me.qcboTransferred.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboTransferred.HasAssociateLabel = False
        Me.qcboTransferred.IsMasterFile = False
        Me.qcboTransferred.Items.AddRange(New Object() {"Y - Yes", "N - No", "B - Both"})
        Me.qcboTransferred.Location = New System.Drawing.Point(268, 191)
        Me.qcboTransferred.Name = "qcboTransferred"
        Me.qcboTransferred.Size = New System.Drawing.Size(147, 21)
        Me.qcboTransferred.TabIndex = 6
        Me.qcboTransferred.Tag = "R"
        '
        'lblTransferred
        '
        Me.lblTransferred.AutoSize = True
        Me.lblTransferred.Location = New System.Drawing.Point(161, 195)
        Me.lblTransferred.Name = "lblTransferred"
        Me.lblTransferred.Size = New System.Drawing.Size(101, 13)
        Me.lblTransferred.TabIndex = 111
        Me.lblTransferred.Text = "Assets Transferred :"
        Me.lblTransferred.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboResolved
        '
        Me.qcboResolved.AssociateLabel = Nothing
        Me.qcboResolved.AssociateLabelAutoSize = False
        Me.qcboResolved.AssociateLabelHighlightOnFocus = False
        Me.qcboResolved.AssociateLabelPadding = 0
        Me.qcboResolved.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboResolved.AssociateLabelText = Nothing
        Me.qcboResolved.BackColor = System.Drawing.Color.White
        Me.qcboResolved.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboResolved.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboResolved.Editable = True
        Me.qcboResolved.FormattingEnabled = True
        Me.qcboResolved.GrowOnGotFocus = False
        Me.qcboResolved.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboResolved.HasAssociateLabel = False
        Me.qcboResolved.IsMasterFile = False
        Me.qcboResolved.Items.AddRange(New Object() {"O - Online", "F - Barcode File", "J - Job", "B - Both", "N - None"})
        Me.qcboResolved.Location = New System.Drawing.Point(268, 164)
        Me.qcboResolved.Name = "qcboResolved"
        Me.qcboResolved.Size = New System.Drawing.Size(147, 21)
        Me.qcboResolved.TabIndex = 5
        Me.qcboResolved.Tag = "R"
        '
        'lblResolved
        '
        Me.lblResolved.AutoSize = True
        Me.lblResolved.Location = New System.Drawing.Point(170, 168)
        Me.lblResolved.Name = "lblResolved"
        Me.lblResolved.Size = New System.Drawing.Size(92, 13)
        Me.lblResolved.TabIndex = 109
        Me.lblResolved.Text = "Assets Resolved :"
        Me.lblResolved.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboAdded
        '
        Me.qcboAdded.AssociateLabel = Nothing
        Me.qcboAdded.AssociateLabelAutoSize = False
        Me.qcboAdded.AssociateLabelHighlightOnFocus = False
        Me.qcboAdded.AssociateLabelPadding = 0
        Me.qcboAdded.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboAdded.AssociateLabelText = Nothing
        Me.qcboAdded.BackColor = System.Drawing.Color.White
        Me.qcboAdded.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboAdded.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboAdded.Editable = True
        Me.qcboAdded.FormattingEnabled = True
        Me.qcboAdded.GrowOnGotFocus = False
        Me.qcboAdded.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboAdded.HasAssociateLabel = False
        Me.qcboAdded.IsMasterFile = False
        Me.qcboAdded.Items.AddRange(New Object() {"O - Online", "J - Job", "B - Both"})
        Me.qcboAdded.Location = New System.Drawing.Point(268, 137)
        Me.qcboAdded.Name = "qcboAdded"
        Me.qcboAdded.Size = New System.Drawing.Size(147, 21)
        Me.qcboAdded.TabIndex = 4
        Me.qcboAdded.Tag = "R"
        '
        'lblAdded
        '
        Me.lblAdded.AutoSize = True
        Me.lblAdded.Location = New System.Drawing.Point(184, 141)
        Me.lblAdded.Name = "lblAdded"
        Me.lblAdded.Size = New System.Drawing.Size(78, 13)
        Me.lblAdded.TabIndex = 107
        Me.lblAdded.Text = "Assets Added :"
        Me.lblAdded.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboSortSeq
        '
        Me.qcboSortSeq.AssociateLabel = Nothing
        Me.qcboSortSeq.AssociateLabelAutoSize = False
        Me.qcboSortSeq.AssociateLabelHighlightOnFocus = False
        Me.qcboSortSeq.AssociateLabelPadding = 0
        Me.qcboSortSeq.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboSortSeq.AssociateLabelText = Nothing
        Me.qcboSortSeq.BackColor = System.Drawing.Color.White
        Me.qcboSortSeq.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboSortSeq.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboSortSeq.Editable = True
        Me.qcboSortSeq.FormattingEnabled = True
        Me.qcboSortSeq.GrowOnGotFocus = False
        Me.qcboSortSeq.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboSortSeq.HasAssociateLabel = False
        Me.qcboSortSeq.IsMasterFile = False
        Me.qcboSortSeq.Items.AddRange(New Object() {"1 - Category, Type", "2 - Barcode location", "3 - Barcode number", "4 - Inventory set", "5 - Inventory status"})
        Me.qcboSortSeq.Location = New System.Drawing.Point(224, 46)
        Me.qcboSortSeq.Name = "qcboSortSeq"
        Me.qcboSortSeq.Size = New System.Drawing.Size(288, 21)
        Me.qcboSortSeq.TabIndex = 2
        Me.qcboSortSeq.Tag = "R"
        '
        'lblSortSeq
        '
        Me.lblSortSeq.AutoSize = True
        Me.lblSortSeq.Location = New System.Drawing.Point(134, 49)
        Me.lblSortSeq.Name = "lblSortSeq"
        Me.lblSortSeq.Size = New System.Drawing.Size(84, 13)
        Me.lblSortSeq.TabIndex = 105
        Me.lblSortSeq.Text = "Sort Sequence :"
        Me.lblSortSeq.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblReptName
        '
        Me.lblReptName.AutoSize = True
        Me.lblReptName.Location = New System.Drawing.Point(150, 25)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(68, 13)
        Me.lblReptName.TabIndex = 62
        Me.lblReptName.Text = "Report Title :"
        Me.lblReptName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.qtxtReportName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtReportName.Editable = True
        Me.qtxtReportName.EnforceLowerCase = False
        Me.qtxtReportName.EnforceNormalCase = False
        Me.qtxtReportName.EnforceUpperCase = False
        Me.qtxtReportName.HasAssociateLabel = False
        Me.qtxtReportName.Location = New System.Drawing.Point(224, 21)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = 2
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReportName.TabIndex = 1
        '
        'ucFAI710
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucFAI710"
        Me.Size = New System.Drawing.Size(675, 285)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.grpInvSets.ResumeLayout(False)
        Me.grpInvSets.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents qtxtReportName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcboTransferred As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblTransferred As System.Windows.Forms.Label
    Friend WithEvents qcboResolved As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblResolved As System.Windows.Forms.Label
    Friend WithEvents qcboAdded As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblAdded As System.Windows.Forms.Label
    Friend WithEvents qcboSortSeq As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblSortSeq As System.Windows.Forms.Label
    Friend WithEvents qcboLost As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblLost As System.Windows.Forms.Label
    Friend WithEvents grpInvSets As System.Windows.Forms.GroupBox
    Friend WithEvents qbtnSetSel As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents qtxtSet10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSet09 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSet08 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSet07 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSet06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSet05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSet04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSet03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSet02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSet01 As TELTANORSystem.GUI.Controls.TELTANORTextBox

End Class
