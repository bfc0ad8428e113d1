Partial Public Class ucFAI730
    Inherits System.Windows.Forms.UserControl

#Region "Windows Form Designer generated code"

    '''<summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpGroupBox = New System.Windows.Forms.GroupBox
        Me.grpType5 = New System.Windows.Forms.GroupBox
        Me.lblType5 = New System.Windows.Forms.Label
        Me.qbtnTypeSel5 = New TELTANORSystem.GUI.Controls.TELTANORCommandButton
        Me.qtxtType5_10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType5_09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType5_08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType5_07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType5_06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType5_05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType5_04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType5_03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType5_02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType5_01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.grpType1 = New System.Windows.Forms.GroupBox
        Me.lblType1 = New System.Windows.Forms.Label
        Me.qbtnTypeSel1 = New TELTANORSystem.GUI.Controls.TELTANORCommandButton
        Me.qtxtType1_10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType1_09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType1_08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType1_07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType1_06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType1_05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType1_04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType1_03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType1_02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType1_01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.grpType4 = New System.Windows.Forms.GroupBox
        Me.lblType4 = New System.Windows.Forms.Label
        Me.qbtnTypeSel4 = New TELTANORSystem.GUI.Controls.TELTANORCommandButton
        Me.qtxtType4_10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType4_09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType4_08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType4_07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType4_06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType4_05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType4_04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType4_03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType4_02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType4_01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.grpType3 = New System.Windows.Forms.GroupBox
        Me.lblType3 = New System.Windows.Forms.Label
        Me.qbtnTypeSel3 = New TELTANORSystem.GUI.Controls.TELTANORCommandButton
        Me.qtxtType3_10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType3_09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType3_08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType3_07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType3_06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType3_05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType3_04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType3_03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType3_02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType3_01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.grpType2 = New System.Windows.Forms.GroupBox
        Me.lblType2 = New System.Windows.Forms.Label
        Me.qbtnTypeSel2 = New TELTANORSystem.GUI.Controls.TELTANORCommandButton
        Me.qtxtType2_10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType2_09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType2_08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType2_07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType2_06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType2_05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType2_04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType2_03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType2_02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtType2_01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.grpSite = New System.Windows.Forms.GroupBox
        Me.qbtnSiteSel = New TELTANORSystem.GUI.Controls.TELTANORCommandButton
        Me.qtxtSite10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSite09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSite08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSite07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSite06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSite05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSite04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSite03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSite02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSite01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qcboCat4 = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qcboCat5 = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qcboCat1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.lblReptName = New System.Windows.Forms.Label
        Me.qcboCat2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.lblCat5 = New System.Windows.Forms.Label
        Me.lblCat4 = New System.Windows.Forms.Label
        Me.qtxtReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.grpDispos = New System.Windows.Forms.GroupBox
        Me.qbtnDispSel = New TELTANORSystem.GUI.Controls.TELTANORCommandButton
        Me.qtxtDisp10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtDisp09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtDisp08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtDisp07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtDisp06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtDisp05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtDisp04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtDisp03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtDisp02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtDisp01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qcboCat3 = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.lblCat1 = New System.Windows.Forms.Label
        Me.grpInvSets = New System.Windows.Forms.GroupBox
        Me.qbtnInvSel = New TELTANORSystem.GUI.Controls.TELTANORCommandButton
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
        Me.lblFromDate = New System.Windows.Forms.Label
        Me.lblCat2 = New System.Windows.Forms.Label
        Me.lblChangeDate = New System.Windows.Forms.Label
        Me.lblCat3 = New System.Windows.Forms.Label
        Me.qdatInvDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker
        Me.qdatChangeDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker
        Me.qdatDispDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker
        Me.lblDispDate = New System.Windows.Forms.Label
        Me.grpGroupBox.SuspendLayout()
        Me.grpType5.SuspendLayout()
        Me.grpType1.SuspendLayout()
        Me.grpType4.SuspendLayout()
        Me.grpType3.SuspendLayout()
        Me.grpType2.SuspendLayout()
        Me.grpSite.SuspendLayout()
        Me.grpDispos.SuspendLayout()
        Me.grpInvSets.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpGroupBox.Controls.Add(Me.qcboCat1)
        Me.grpGroupBox.Controls.Add(Me.lblDispDate)
        Me.grpGroupBox.Controls.Add(Me.qdatDispDate)
        Me.grpGroupBox.Controls.Add(Me.grpType5)
        Me.grpGroupBox.Controls.Add(Me.grpType1)
        Me.grpGroupBox.Controls.Add(Me.grpType4)
        Me.grpGroupBox.Controls.Add(Me.grpType3)
        Me.grpGroupBox.Controls.Add(Me.grpType2)
        Me.grpGroupBox.Controls.Add(Me.grpSite)
        Me.grpGroupBox.Controls.Add(Me.qcboCat4)
        Me.grpGroupBox.Controls.Add(Me.qcboCat5)
        Me.grpGroupBox.Controls.Add(Me.qdatChangeDate)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.qcboCat2)
        Me.grpGroupBox.Controls.Add(Me.lblCat5)
        Me.grpGroupBox.Controls.Add(Me.lblCat4)
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Controls.Add(Me.grpDispos)
        Me.grpGroupBox.Controls.Add(Me.qcboCat3)
        Me.grpGroupBox.Controls.Add(Me.lblCat1)
        Me.grpGroupBox.Controls.Add(Me.grpInvSets)
        Me.grpGroupBox.Controls.Add(Me.lblFromDate)
        Me.grpGroupBox.Controls.Add(Me.lblCat2)
        Me.grpGroupBox.Controls.Add(Me.lblChangeDate)
        Me.grpGroupBox.Controls.Add(Me.lblCat3)
        Me.grpGroupBox.Controls.Add(Me.qdatInvDate)
        Me.grpGroupBox.Location = New System.Drawing.Point(14, 3)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(886, 438)
        Me.grpGroupBox.TabIndex = 2
        Me.grpGroupBox.TabStop = False
        '
        'grpType5
        '
        Me.grpType5.Controls.Add(Me.lblType5)
        Me.grpType5.Controls.Add(Me.qbtnTypeSel5)
        Me.grpType5.Controls.Add(Me.qtxtType5_10)
        Me.grpType5.Controls.Add(Me.qtxtType5_09)
        Me.grpType5.Controls.Add(Me.qtxtType5_08)
        Me.grpType5.Controls.Add(Me.qtxtType5_07)
        Me.grpType5.Controls.Add(Me.qtxtType5_06)
        Me.grpType5.Controls.Add(Me.qtxtType5_05)
        Me.grpType5.Controls.Add(Me.qtxtType5_04)
        Me.grpType5.Controls.Add(Me.qtxtType5_03)
        Me.grpType5.Controls.Add(Me.qtxtType5_02)
        Me.grpType5.Controls.Add(Me.qtxtType5_01)
        Me.grpType5.Location = New System.Drawing.Point(314, 194)
        Me.grpType5.Name = "grpType5"
        Me.grpType5.Size = New System.Drawing.Size(557, 39)
        Me.grpType5.TabIndex = 280
        Me.grpType5.TabStop = False
        '
        'lblType5
        '
        Me.lblType5.AutoSize = True
        Me.lblType5.Location = New System.Drawing.Point(66, 16)
        Me.lblType5.Name = "lblType5"
        Me.lblType5.Size = New System.Drawing.Size(37, 13)
        Me.lblType5.TabIndex = 245
        Me.lblType5.Text = "Type :"
        '
        'qbtnTypeSel5
        '
        Me.qbtnTypeSel5.DisabledImage = Nothing
        Me.qbtnTypeSel5.DisabledImageFileName = Nothing
        Me.qbtnTypeSel5.EnabledImage = Nothing
        Me.qbtnTypeSel5.EnabledImageFileName = Nothing
        Me.qbtnTypeSel5.HighlightColor = System.Drawing.Color.Blue
        Me.qbtnTypeSel5.HighlightOnMouseHover = True
        Me.qbtnTypeSel5.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.qbtnTypeSel5.HighlightRectOffset = 5
        Me.qbtnTypeSel5.HighlightWidth = 1.0!
        Me.qbtnTypeSel5.Location = New System.Drawing.Point(6, 12)
        Me.qbtnTypeSel5.Name = "qbtnTypeSel5"
        Me.qbtnTypeSel5.Size = New System.Drawing.Size(54, 21)
        Me.qbtnTypeSel5.TabIndex = 11
        Me.qbtnTypeSel5.Text = "Select"
        Me.qbtnTypeSel5.UseVisualStyleBackColor = True
        '
        'qtxtType5_10
        '
        Me.qtxtType5_10.AllowNegativeNumbers = False
        Me.qtxtType5_10.AssociateLabel = Nothing
        Me.qtxtType5_10.AssociateLabelAutoSize = False
        Me.qtxtType5_10.AssociateLabelHighlightOnFocus = False
        Me.qtxtType5_10.AssociateLabelPadding = 0
        Me.qtxtType5_10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType5_10.AssociateLabelText = Nothing
        Me.qtxtType5_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType5_10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType5_10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType5_10.ChangeBackColorOnFocus = True
        Me.qtxtType5_10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType5_10.Editable = False
        Me.qtxtType5_10.EnforceLowerCase = False
        Me.qtxtType5_10.EnforceNormalCase = False
        Me.qtxtType5_10.EnforceUpperCase = False
        Me.qtxtType5_10.HasAssociateLabel = False
        Me.qtxtType5_10.Location = New System.Drawing.Point(509, 13)
        Me.qtxtType5_10.MaxLength = 4
        Me.qtxtType5_10.MoneyPrecision = 2
        Me.qtxtType5_10.Name = "qtxtType5_10"
        Me.qtxtType5_10.ReadOnly = True
        Me.qtxtType5_10.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType5_10.TabIndex = 244
        Me.qtxtType5_10.TabStop = False
        '
        'qtxtType5_09
        '
        Me.qtxtType5_09.AllowNegativeNumbers = False
        Me.qtxtType5_09.AssociateLabel = Nothing
        Me.qtxtType5_09.AssociateLabelAutoSize = False
        Me.qtxtType5_09.AssociateLabelHighlightOnFocus = False
        Me.qtxtType5_09.AssociateLabelPadding = 0
        Me.qtxtType5_09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType5_09.AssociateLabelText = Nothing
        Me.qtxtType5_09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType5_09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType5_09.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType5_09.ChangeBackColorOnFocus = True
        Me.qtxtType5_09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType5_09.Editable = False
        Me.qtxtType5_09.EnforceLowerCase = False
        Me.qtxtType5_09.EnforceNormalCase = False
        Me.qtxtType5_09.EnforceUpperCase = False
        Me.qtxtType5_09.HasAssociateLabel = False
        Me.qtxtType5_09.Location = New System.Drawing.Point(465, 13)
        Me.qtxtType5_09.MaxLength = 4
        Me.qtxtType5_09.MoneyPrecision = 2
        Me.qtxtType5_09.Name = "qtxtType5_09"
        Me.qtxtType5_09.ReadOnly = True
        Me.qtxtType5_09.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType5_09.TabIndex = 243
        Me.qtxtType5_09.TabStop = False
        '
        'qtxtType5_08
        '
        Me.qtxtType5_08.AllowNegativeNumbers = False
        Me.qtxtType5_08.AssociateLabel = Nothing
        Me.qtxtType5_08.AssociateLabelAutoSize = False
        Me.qtxtType5_08.AssociateLabelHighlightOnFocus = False
        Me.qtxtType5_08.AssociateLabelPadding = 0
        Me.qtxtType5_08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType5_08.AssociateLabelText = Nothing
        Me.qtxtType5_08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType5_08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType5_08.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType5_08.ChangeBackColorOnFocus = True
        Me.qtxtType5_08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType5_08.Editable = False
        Me.qtxtType5_08.EnforceLowerCase = False
        Me.qtxtType5_08.EnforceNormalCase = False
        Me.qtxtType5_08.EnforceUpperCase = False
        Me.qtxtType5_08.HasAssociateLabel = False
        Me.qtxtType5_08.Location = New System.Drawing.Point(421, 13)
        Me.qtxtType5_08.MaxLength = 4
        Me.qtxtType5_08.MoneyPrecision = 2
        Me.qtxtType5_08.Name = "qtxtType5_08"
        Me.qtxtType5_08.ReadOnly = True
        Me.qtxtType5_08.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType5_08.TabIndex = 242
        Me.qtxtType5_08.TabStop = False
        '
        'qtxtType5_07
        '
        Me.qtxtType5_07.AllowNegativeNumbers = False
        Me.qtxtType5_07.AssociateLabel = Nothing
        Me.qtxtType5_07.AssociateLabelAutoSize = False
        Me.qtxtType5_07.AssociateLabelHighlightOnFocus = False
        Me.qtxtType5_07.AssociateLabelPadding = 0
        Me.qtxtType5_07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType5_07.AssociateLabelText = Nothing
        Me.qtxtType5_07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType5_07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType5_07.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType5_07.ChangeBackColorOnFocus = True
        Me.qtxtType5_07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType5_07.Editable = False
        Me.qtxtType5_07.EnforceLowerCase = False
        Me.qtxtType5_07.EnforceNormalCase = False
        Me.qtxtType5_07.EnforceUpperCase = False
        Me.qtxtType5_07.HasAssociateLabel = False
        Me.qtxtType5_07.Location = New System.Drawing.Point(377, 13)
        Me.qtxtType5_07.MaxLength = 4
        Me.qtxtType5_07.MoneyPrecision = 2
        Me.qtxtType5_07.Name = "qtxtType5_07"
        Me.qtxtType5_07.ReadOnly = True
        Me.qtxtType5_07.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType5_07.TabIndex = 241
        Me.qtxtType5_07.TabStop = False
        '
        'qtxtType5_06
        '
        Me.qtxtType5_06.AllowNegativeNumbers = False
        Me.qtxtType5_06.AssociateLabel = Nothing
        Me.qtxtType5_06.AssociateLabelAutoSize = False
        Me.qtxtType5_06.AssociateLabelHighlightOnFocus = False
        Me.qtxtType5_06.AssociateLabelPadding = 0
        Me.qtxtType5_06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType5_06.AssociateLabelText = Nothing
        Me.qtxtType5_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType5_06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType5_06.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType5_06.ChangeBackColorOnFocus = True
        Me.qtxtType5_06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType5_06.Editable = False
        Me.qtxtType5_06.EnforceLowerCase = False
        Me.qtxtType5_06.EnforceNormalCase = False
        Me.qtxtType5_06.EnforceUpperCase = False
        Me.qtxtType5_06.HasAssociateLabel = False
        Me.qtxtType5_06.Location = New System.Drawing.Point(333, 13)
        Me.qtxtType5_06.MaxLength = 4
        Me.qtxtType5_06.MoneyPrecision = 2
        Me.qtxtType5_06.Name = "qtxtType5_06"
        Me.qtxtType5_06.ReadOnly = True
        Me.qtxtType5_06.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType5_06.TabIndex = 240
        Me.qtxtType5_06.TabStop = False
        '
        'qtxtType5_05
        '
        Me.qtxtType5_05.AllowNegativeNumbers = False
        Me.qtxtType5_05.AssociateLabel = Nothing
        Me.qtxtType5_05.AssociateLabelAutoSize = False
        Me.qtxtType5_05.AssociateLabelHighlightOnFocus = False
        Me.qtxtType5_05.AssociateLabelPadding = 0
        Me.qtxtType5_05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType5_05.AssociateLabelText = Nothing
        Me.qtxtType5_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType5_05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType5_05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType5_05.ChangeBackColorOnFocus = True
        Me.qtxtType5_05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType5_05.Editable = False
        Me.qtxtType5_05.EnforceLowerCase = False
        Me.qtxtType5_05.EnforceNormalCase = False
        Me.qtxtType5_05.EnforceUpperCase = False
        Me.qtxtType5_05.HasAssociateLabel = False
        Me.qtxtType5_05.Location = New System.Drawing.Point(289, 13)
        Me.qtxtType5_05.MaxLength = 4
        Me.qtxtType5_05.MoneyPrecision = 2
        Me.qtxtType5_05.Name = "qtxtType5_05"
        Me.qtxtType5_05.ReadOnly = True
        Me.qtxtType5_05.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType5_05.TabIndex = 239
        Me.qtxtType5_05.TabStop = False
        '
        'qtxtType5_04
        '
        Me.qtxtType5_04.AllowNegativeNumbers = False
        Me.qtxtType5_04.AssociateLabel = Nothing
        Me.qtxtType5_04.AssociateLabelAutoSize = False
        Me.qtxtType5_04.AssociateLabelHighlightOnFocus = False
        Me.qtxtType5_04.AssociateLabelPadding = 0
        Me.qtxtType5_04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType5_04.AssociateLabelText = Nothing
        Me.qtxtType5_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType5_04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType5_04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType5_04.ChangeBackColorOnFocus = True
        Me.qtxtType5_04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType5_04.Editable = False
        Me.qtxtType5_04.EnforceLowerCase = False
        Me.qtxtType5_04.EnforceNormalCase = False
        Me.qtxtType5_04.EnforceUpperCase = False
        Me.qtxtType5_04.HasAssociateLabel = False
        Me.qtxtType5_04.Location = New System.Drawing.Point(245, 13)
        Me.qtxtType5_04.MaxLength = 4
        Me.qtxtType5_04.MoneyPrecision = 2
        Me.qtxtType5_04.Name = "qtxtType5_04"
        Me.qtxtType5_04.ReadOnly = True
        Me.qtxtType5_04.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType5_04.TabIndex = 238
        Me.qtxtType5_04.TabStop = False
        '
        'qtxtType5_03
        '
        Me.qtxtType5_03.AllowNegativeNumbers = False
        Me.qtxtType5_03.AssociateLabel = Nothing
        Me.qtxtType5_03.AssociateLabelAutoSize = False
        Me.qtxtType5_03.AssociateLabelHighlightOnFocus = False
        Me.qtxtType5_03.AssociateLabelPadding = 0
        Me.qtxtType5_03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType5_03.AssociateLabelText = Nothing
        Me.qtxtType5_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType5_03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType5_03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType5_03.ChangeBackColorOnFocus = True
        Me.qtxtType5_03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType5_03.Editable = False
        Me.qtxtType5_03.EnforceLowerCase = False
        Me.qtxtType5_03.EnforceNormalCase = False
        Me.qtxtType5_03.EnforceUpperCase = False
        Me.qtxtType5_03.HasAssociateLabel = False
        Me.qtxtType5_03.Location = New System.Drawing.Point(201, 13)
        Me.qtxtType5_03.MaxLength = 4
        Me.qtxtType5_03.MoneyPrecision = 2
        Me.qtxtType5_03.Name = "qtxtType5_03"
        Me.qtxtType5_03.ReadOnly = True
        Me.qtxtType5_03.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType5_03.TabIndex = 237
        Me.qtxtType5_03.TabStop = False
        '
        'qtxtType5_02
        '
        Me.qtxtType5_02.AllowNegativeNumbers = False
        Me.qtxtType5_02.AssociateLabel = Nothing
        Me.qtxtType5_02.AssociateLabelAutoSize = False
        Me.qtxtType5_02.AssociateLabelHighlightOnFocus = False
        Me.qtxtType5_02.AssociateLabelPadding = 0
        Me.qtxtType5_02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType5_02.AssociateLabelText = Nothing
        Me.qtxtType5_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType5_02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType5_02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType5_02.ChangeBackColorOnFocus = True
        Me.qtxtType5_02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType5_02.Editable = False
        Me.qtxtType5_02.EnforceLowerCase = False
        Me.qtxtType5_02.EnforceNormalCase = False
        Me.qtxtType5_02.EnforceUpperCase = False
        Me.qtxtType5_02.HasAssociateLabel = False
        Me.qtxtType5_02.Location = New System.Drawing.Point(157, 13)
        Me.qtxtType5_02.MaxLength = 4
        Me.qtxtType5_02.MoneyPrecision = 2
        Me.qtxtType5_02.Name = "qtxtType5_02"
        Me.qtxtType5_02.ReadOnly = True
        Me.qtxtType5_02.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType5_02.TabIndex = 236
        Me.qtxtType5_02.TabStop = False
        '
        'qtxtType5_01
        '
        Me.qtxtType5_01.AllowNegativeNumbers = False
        Me.qtxtType5_01.AssociateLabel = Nothing
        Me.qtxtType5_01.AssociateLabelAutoSize = False
        Me.qtxtType5_01.AssociateLabelHighlightOnFocus = False
        Me.qtxtType5_01.AssociateLabelPadding = 0
        Me.qtxtType5_01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType5_01.AssociateLabelText = Nothing
        Me.qtxtType5_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType5_01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType5_01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType5_01.ChangeBackColorOnFocus = True
        Me.qtxtType5_01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType5_01.Editable = False
        Me.qtxtType5_01.EnforceLowerCase = False
        Me.qtxtType5_01.EnforceNormalCase = False
        Me.qtxtType5_01.EnforceUpperCase = False
        Me.qtxtType5_01.HasAssociateLabel = False
        Me.qtxtType5_01.Location = New System.Drawing.Point(111, 13)
        Me.qtxtType5_01.MaxLength = 4
        Me.qtxtType5_01.MoneyPrecision = 2
        Me.qtxtType5_01.Name = "qtxtType5_01"
        Me.qtxtType5_01.ReadOnly = True
        Me.qtxtType5_01.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType5_01.TabIndex = 234
        Me.qtxtType5_01.TabStop = False
        '
        'grpType1
        '
        Me.grpType1.Controls.Add(Me.lblType1)
        Me.grpType1.Controls.Add(Me.qbtnTypeSel1)
        Me.grpType1.Controls.Add(Me.qtxtType1_10)
        Me.grpType1.Controls.Add(Me.qtxtType1_09)
        Me.grpType1.Controls.Add(Me.qtxtType1_08)
        Me.grpType1.Controls.Add(Me.qtxtType1_07)
        Me.grpType1.Controls.Add(Me.qtxtType1_06)
        Me.grpType1.Controls.Add(Me.qtxtType1_05)
        Me.grpType1.Controls.Add(Me.qtxtType1_04)
        Me.grpType1.Controls.Add(Me.qtxtType1_03)
        Me.grpType1.Controls.Add(Me.qtxtType1_02)
        Me.grpType1.Controls.Add(Me.qtxtType1_01)
        Me.grpType1.Location = New System.Drawing.Point(314, 38)
        Me.grpType1.Name = "grpType1"
        Me.grpType1.Size = New System.Drawing.Size(557, 39)
        Me.grpType1.TabIndex = 276
        Me.grpType1.TabStop = False
        '
        'lblType1
        '
        Me.lblType1.AutoSize = True
        Me.lblType1.Location = New System.Drawing.Point(66, 16)
        Me.lblType1.Name = "lblType1"
        Me.lblType1.Size = New System.Drawing.Size(37, 13)
        Me.lblType1.TabIndex = 245
        Me.lblType1.Text = "Type :"
        '
        'qbtnTypeSel1
        '
        Me.qbtnTypeSel1.DisabledImage = Nothing
        Me.qbtnTypeSel1.DisabledImageFileName = Nothing
        Me.qbtnTypeSel1.EnabledImage = Nothing
        Me.qbtnTypeSel1.EnabledImageFileName = Nothing
        Me.qbtnTypeSel1.HighlightColor = System.Drawing.Color.Blue
        Me.qbtnTypeSel1.HighlightOnMouseHover = True
        Me.qbtnTypeSel1.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.qbtnTypeSel1.HighlightRectOffset = 5
        Me.qbtnTypeSel1.HighlightWidth = 1.0!
        Me.qbtnTypeSel1.Location = New System.Drawing.Point(6, 12)
        Me.qbtnTypeSel1.Name = "qbtnTypeSel1"
        Me.qbtnTypeSel1.Size = New System.Drawing.Size(54, 21)
        Me.qbtnTypeSel1.TabIndex = 3
        Me.qbtnTypeSel1.Text = "Select"
        Me.qbtnTypeSel1.UseVisualStyleBackColor = True
        '
        'qtxtType1_10
        '
        Me.qtxtType1_10.AllowNegativeNumbers = False
        Me.qtxtType1_10.AssociateLabel = Nothing
        Me.qtxtType1_10.AssociateLabelAutoSize = False
        Me.qtxtType1_10.AssociateLabelHighlightOnFocus = False
        Me.qtxtType1_10.AssociateLabelPadding = 0
        Me.qtxtType1_10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType1_10.AssociateLabelText = Nothing
        Me.qtxtType1_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType1_10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType1_10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType1_10.ChangeBackColorOnFocus = True
        Me.qtxtType1_10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType1_10.Editable = False
        Me.qtxtType1_10.EnforceLowerCase = False
        Me.qtxtType1_10.EnforceNormalCase = False
        Me.qtxtType1_10.EnforceUpperCase = False
        Me.qtxtType1_10.HasAssociateLabel = False
        Me.qtxtType1_10.Location = New System.Drawing.Point(509, 13)
        Me.qtxtType1_10.MaxLength = 4
        Me.qtxtType1_10.MoneyPrecision = 2
        Me.qtxtType1_10.Name = "qtxtType1_10"
        Me.qtxtType1_10.ReadOnly = True
        Me.qtxtType1_10.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType1_10.TabIndex = 244
        Me.qtxtType1_10.TabStop = False
        '
        'qtxtType1_09
        '
        Me.qtxtType1_09.AllowNegativeNumbers = False
        Me.qtxtType1_09.AssociateLabel = Nothing
        Me.qtxtType1_09.AssociateLabelAutoSize = False
        Me.qtxtType1_09.AssociateLabelHighlightOnFocus = False
        Me.qtxtType1_09.AssociateLabelPadding = 0
        Me.qtxtType1_09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType1_09.AssociateLabelText = Nothing
        Me.qtxtType1_09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType1_09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType1_09.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType1_09.ChangeBackColorOnFocus = True
        Me.qtxtType1_09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType1_09.Editable = False
        Me.qtxtType1_09.EnforceLowerCase = False
        Me.qtxtType1_09.EnforceNormalCase = False
        Me.qtxtType1_09.EnforceUpperCase = False
        Me.qtxtType1_09.HasAssociateLabel = False
        Me.qtxtType1_09.Location = New System.Drawing.Point(465, 13)
        Me.qtxtType1_09.MaxLength = 4
        Me.qtxtType1_09.MoneyPrecision = 2
        Me.qtxtType1_09.Name = "qtxtType1_09"
        Me.qtxtType1_09.ReadOnly = True
        Me.qtxtType1_09.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType1_09.TabIndex = 243
        Me.qtxtType1_09.TabStop = False
        '
        'qtxtType1_08
        '
        Me.qtxtType1_08.AllowNegativeNumbers = False
        Me.qtxtType1_08.AssociateLabel = Nothing
        Me.qtxtType1_08.AssociateLabelAutoSize = False
        Me.qtxtType1_08.AssociateLabelHighlightOnFocus = False
        Me.qtxtType1_08.AssociateLabelPadding = 0
        Me.qtxtType1_08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType1_08.AssociateLabelText = Nothing
        Me.qtxtType1_08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType1_08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType1_08.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType1_08.ChangeBackColorOnFocus = True
        Me.qtxtType1_08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType1_08.Editable = False
        Me.qtxtType1_08.EnforceLowerCase = False
        Me.qtxtType1_08.EnforceNormalCase = False
        Me.qtxtType1_08.EnforceUpperCase = False
        Me.qtxtType1_08.HasAssociateLabel = False
        Me.qtxtType1_08.Location = New System.Drawing.Point(421, 13)
        Me.qtxtType1_08.MaxLength = 4
        Me.qtxtType1_08.MoneyPrecision = 2
        Me.qtxtType1_08.Name = "qtxtType1_08"
        Me.qtxtType1_08.ReadOnly = True
        Me.qtxtType1_08.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType1_08.TabIndex = 242
        Me.qtxtType1_08.TabStop = False
        '
        'qtxtType1_07
        '
        Me.qtxtType1_07.AllowNegativeNumbers = False
        Me.qtxtType1_07.AssociateLabel = Nothing
        Me.qtxtType1_07.AssociateLabelAutoSize = False
        Me.qtxtType1_07.AssociateLabelHighlightOnFocus = False
        Me.qtxtType1_07.AssociateLabelPadding = 0
        Me.qtxtType1_07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType1_07.AssociateLabelText = Nothing
        Me.qtxtType1_07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType1_07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType1_07.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType1_07.ChangeBackColorOnFocus = True
        Me.qtxtType1_07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType1_07.Editable = False
        Me.qtxtType1_07.EnforceLowerCase = False
        Me.qtxtType1_07.EnforceNormalCase = False
        Me.qtxtType1_07.EnforceUpperCase = False
        Me.qtxtType1_07.HasAssociateLabel = False
        Me.qtxtType1_07.Location = New System.Drawing.Point(377, 13)
        Me.qtxtType1_07.MaxLength = 4
        Me.qtxtType1_07.MoneyPrecision = 2
        Me.qtxtType1_07.Name = "qtxtType1_07"
        Me.qtxtType1_07.ReadOnly = True
        Me.qtxtType1_07.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType1_07.TabIndex = 241
        Me.qtxtType1_07.TabStop = False
        '
        'qtxtType1_06
        '
        Me.qtxtType1_06.AllowNegativeNumbers = False
        Me.qtxtType1_06.AssociateLabel = Nothing
        Me.qtxtType1_06.AssociateLabelAutoSize = False
        Me.qtxtType1_06.AssociateLabelHighlightOnFocus = False
        Me.qtxtType1_06.AssociateLabelPadding = 0
        Me.qtxtType1_06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType1_06.AssociateLabelText = Nothing
        Me.qtxtType1_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType1_06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType1_06.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType1_06.ChangeBackColorOnFocus = True
        Me.qtxtType1_06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType1_06.Editable = False
        Me.qtxtType1_06.EnforceLowerCase = False
        Me.qtxtType1_06.EnforceNormalCase = False
        Me.qtxtType1_06.EnforceUpperCase = False
        Me.qtxtType1_06.HasAssociateLabel = False
        Me.qtxtType1_06.Location = New System.Drawing.Point(333, 13)
        Me.qtxtType1_06.MaxLength = 4
        Me.qtxtType1_06.MoneyPrecision = 2
        Me.qtxtType1_06.Name = "qtxtType1_06"
        Me.qtxtType1_06.ReadOnly = True
        Me.qtxtType1_06.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType1_06.TabIndex = 240
        Me.qtxtType1_06.TabStop = False
        '
        'qtxtType1_05
        '
        Me.qtxtType1_05.AllowNegativeNumbers = False
        Me.qtxtType1_05.AssociateLabel = Nothing
        Me.qtxtType1_05.AssociateLabelAutoSize = False
        Me.qtxtType1_05.AssociateLabelHighlightOnFocus = False
        Me.qtxtType1_05.AssociateLabelPadding = 0
        Me.qtxtType1_05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType1_05.AssociateLabelText = Nothing
        Me.qtxtType1_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType1_05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType1_05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType1_05.ChangeBackColorOnFocus = True
        Me.qtxtType1_05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType1_05.Editable = False
        Me.qtxtType1_05.EnforceLowerCase = False
        Me.qtxtType1_05.EnforceNormalCase = False
        Me.qtxtType1_05.EnforceUpperCase = False
        Me.qtxtType1_05.HasAssociateLabel = False
        Me.qtxtType1_05.Location = New System.Drawing.Point(289, 13)
        Me.qtxtType1_05.MaxLength = 4
        Me.qtxtType1_05.MoneyPrecision = 2
        Me.qtxtType1_05.Name = "qtxtType1_05"
        Me.qtxtType1_05.ReadOnly = True
        Me.qtxtType1_05.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType1_05.TabIndex = 239
        Me.qtxtType1_05.TabStop = False
        '
        'qtxtType1_04
        '
        Me.qtxtType1_04.AllowNegativeNumbers = False
        Me.qtxtType1_04.AssociateLabel = Nothing
        Me.qtxtType1_04.AssociateLabelAutoSize = False
        Me.qtxtType1_04.AssociateLabelHighlightOnFocus = False
        Me.qtxtType1_04.AssociateLabelPadding = 0
        Me.qtxtType1_04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType1_04.AssociateLabelText = Nothing
        Me.qtxtType1_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType1_04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType1_04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType1_04.ChangeBackColorOnFocus = True
        Me.qtxtType1_04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType1_04.Editable = False
        Me.qtxtType1_04.EnforceLowerCase = False
        Me.qtxtType1_04.EnforceNormalCase = False
        Me.qtxtType1_04.EnforceUpperCase = False
        Me.qtxtType1_04.HasAssociateLabel = False
        Me.qtxtType1_04.Location = New System.Drawing.Point(245, 13)
        Me.qtxtType1_04.MaxLength = 4
        Me.qtxtType1_04.MoneyPrecision = 2
        Me.qtxtType1_04.Name = "qtxtType1_04"
        Me.qtxtType1_04.ReadOnly = True
        Me.qtxtType1_04.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType1_04.TabIndex = 238
        Me.qtxtType1_04.TabStop = False
        '
        'qtxtType1_03
        '
        Me.qtxtType1_03.AllowNegativeNumbers = False
        Me.qtxtType1_03.AssociateLabel = Nothing
        Me.qtxtType1_03.AssociateLabelAutoSize = False
        Me.qtxtType1_03.AssociateLabelHighlightOnFocus = False
        Me.qtxtType1_03.AssociateLabelPadding = 0
        Me.qtxtType1_03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType1_03.AssociateLabelText = Nothing
        Me.qtxtType1_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType1_03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType1_03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType1_03.ChangeBackColorOnFocus = True
        Me.qtxtType1_03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType1_03.Editable = False
        Me.qtxtType1_03.EnforceLowerCase = False
        Me.qtxtType1_03.EnforceNormalCase = False
        Me.qtxtType1_03.EnforceUpperCase = False
        Me.qtxtType1_03.HasAssociateLabel = False
        Me.qtxtType1_03.Location = New System.Drawing.Point(201, 13)
        Me.qtxtType1_03.MaxLength = 4
        Me.qtxtType1_03.MoneyPrecision = 2
        Me.qtxtType1_03.Name = "qtxtType1_03"
        Me.qtxtType1_03.ReadOnly = True
        Me.qtxtType1_03.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType1_03.TabIndex = 237
        Me.qtxtType1_03.TabStop = False
        '
        'qtxtType1_02
        '
        Me.qtxtType1_02.AllowNegativeNumbers = False
        Me.qtxtType1_02.AssociateLabel = Nothing
        Me.qtxtType1_02.AssociateLabelAutoSize = False
        Me.qtxtType1_02.AssociateLabelHighlightOnFocus = False
        Me.qtxtType1_02.AssociateLabelPadding = 0
        Me.qtxtType1_02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType1_02.AssociateLabelText = Nothing
        Me.qtxtType1_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType1_02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType1_02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType1_02.ChangeBackColorOnFocus = True
        Me.qtxtType1_02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType1_02.Editable = False
        Me.qtxtType1_02.EnforceLowerCase = False
        Me.qtxtType1_02.EnforceNormalCase = False
        Me.qtxtType1_02.EnforceUpperCase = False
        Me.qtxtType1_02.HasAssociateLabel = False
        Me.qtxtType1_02.Location = New System.Drawing.Point(157, 13)
        Me.qtxtType1_02.MaxLength = 4
        Me.qtxtType1_02.MoneyPrecision = 2
        Me.qtxtType1_02.Name = "qtxtType1_02"
        Me.qtxtType1_02.ReadOnly = True
        Me.qtxtType1_02.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType1_02.TabIndex = 236
        Me.qtxtType1_02.TabStop = False
        '
        'qtxtType1_01
        '
        Me.qtxtType1_01.AllowNegativeNumbers = False
        Me.qtxtType1_01.AssociateLabel = Nothing
        Me.qtxtType1_01.AssociateLabelAutoSize = False
        Me.qtxtType1_01.AssociateLabelHighlightOnFocus = False
        Me.qtxtType1_01.AssociateLabelPadding = 0
        Me.qtxtType1_01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType1_01.AssociateLabelText = Nothing
        Me.qtxtType1_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType1_01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType1_01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType1_01.ChangeBackColorOnFocus = True
        Me.qtxtType1_01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType1_01.Editable = False
        Me.qtxtType1_01.EnforceLowerCase = False
        Me.qtxtType1_01.EnforceNormalCase = False
        Me.qtxtType1_01.EnforceUpperCase = False
        Me.qtxtType1_01.HasAssociateLabel = False
        Me.qtxtType1_01.Location = New System.Drawing.Point(111, 13)
        Me.qtxtType1_01.MaxLength = 4
        Me.qtxtType1_01.MoneyPrecision = 2
        Me.qtxtType1_01.Name = "qtxtType1_01"
        Me.qtxtType1_01.ReadOnly = True
        Me.qtxtType1_01.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType1_01.TabIndex = 234
        Me.qtxtType1_01.TabStop = False
        '
        'grpType4
        '
        Me.grpType4.Controls.Add(Me.lblType4)
        Me.grpType4.Controls.Add(Me.qbtnTypeSel4)
        Me.grpType4.Controls.Add(Me.qtxtType4_10)
        Me.grpType4.Controls.Add(Me.qtxtType4_09)
        Me.grpType4.Controls.Add(Me.qtxtType4_08)
        Me.grpType4.Controls.Add(Me.qtxtType4_07)
        Me.grpType4.Controls.Add(Me.qtxtType4_06)
        Me.grpType4.Controls.Add(Me.qtxtType4_05)
        Me.grpType4.Controls.Add(Me.qtxtType4_04)
        Me.grpType4.Controls.Add(Me.qtxtType4_03)
        Me.grpType4.Controls.Add(Me.qtxtType4_02)
        Me.grpType4.Controls.Add(Me.qtxtType4_01)
        Me.grpType4.Location = New System.Drawing.Point(314, 155)
        Me.grpType4.Name = "grpType4"
        Me.grpType4.Size = New System.Drawing.Size(557, 39)
        Me.grpType4.TabIndex = 279
        Me.grpType4.TabStop = False
        '
        'lblType4
        '
        Me.lblType4.AutoSize = True
        Me.lblType4.Location = New System.Drawing.Point(66, 16)
        Me.lblType4.Name = "lblType4"
        Me.lblType4.Size = New System.Drawing.Size(37, 13)
        Me.lblType4.TabIndex = 245
        Me.lblType4.Text = "Type :"
        '
        'qbtnTypeSel4
        '
        Me.qbtnTypeSel4.DisabledImage = Nothing
        Me.qbtnTypeSel4.DisabledImageFileName = Nothing
        Me.qbtnTypeSel4.EnabledImage = Nothing
        Me.qbtnTypeSel4.EnabledImageFileName = Nothing
        Me.qbtnTypeSel4.HighlightColor = System.Drawing.Color.Blue
        Me.qbtnTypeSel4.HighlightOnMouseHover = True
        Me.qbtnTypeSel4.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.qbtnTypeSel4.HighlightRectOffset = 5
        Me.qbtnTypeSel4.HighlightWidth = 1.0!
        Me.qbtnTypeSel4.Location = New System.Drawing.Point(6, 12)
        Me.qbtnTypeSel4.Name = "qbtnTypeSel4"
        Me.qbtnTypeSel4.Size = New System.Drawing.Size(54, 21)
        Me.qbtnTypeSel4.TabIndex = 9
        Me.qbtnTypeSel4.Text = "Select"
        Me.qbtnTypeSel4.UseVisualStyleBackColor = True
        '
        'qtxtType4_10
        '
        Me.qtxtType4_10.AllowNegativeNumbers = False
        Me.qtxtType4_10.AssociateLabel = Nothing
        Me.qtxtType4_10.AssociateLabelAutoSize = False
        Me.qtxtType4_10.AssociateLabelHighlightOnFocus = False
        Me.qtxtType4_10.AssociateLabelPadding = 0
        Me.qtxtType4_10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType4_10.AssociateLabelText = Nothing
        Me.qtxtType4_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType4_10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_10.ChangeBackColorOnFocus = True
        Me.qtxtType4_10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType4_10.Editable = False
        Me.qtxtType4_10.EnforceLowerCase = False
        Me.qtxtType4_10.EnforceNormalCase = False
        Me.qtxtType4_10.EnforceUpperCase = False
        Me.qtxtType4_10.HasAssociateLabel = False
        Me.qtxtType4_10.Location = New System.Drawing.Point(509, 13)
        Me.qtxtType4_10.MaxLength = 4
        Me.qtxtType4_10.MoneyPrecision = 2
        Me.qtxtType4_10.Name = "qtxtType4_10"
        Me.qtxtType4_10.ReadOnly = True
        Me.qtxtType4_10.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType4_10.TabIndex = 244
        Me.qtxtType4_10.TabStop = False
        '
        'qtxtType4_09
        '
        Me.qtxtType4_09.AllowNegativeNumbers = False
        Me.qtxtType4_09.AssociateLabel = Nothing
        Me.qtxtType4_09.AssociateLabelAutoSize = False
        Me.qtxtType4_09.AssociateLabelHighlightOnFocus = False
        Me.qtxtType4_09.AssociateLabelPadding = 0
        Me.qtxtType4_09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType4_09.AssociateLabelText = Nothing
        Me.qtxtType4_09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType4_09.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_09.ChangeBackColorOnFocus = True
        Me.qtxtType4_09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType4_09.Editable = False
        Me.qtxtType4_09.EnforceLowerCase = False
        Me.qtxtType4_09.EnforceNormalCase = False
        Me.qtxtType4_09.EnforceUpperCase = False
        Me.qtxtType4_09.HasAssociateLabel = False
        Me.qtxtType4_09.Location = New System.Drawing.Point(465, 13)
        Me.qtxtType4_09.MaxLength = 4
        Me.qtxtType4_09.MoneyPrecision = 2
        Me.qtxtType4_09.Name = "qtxtType4_09"
        Me.qtxtType4_09.ReadOnly = True
        Me.qtxtType4_09.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType4_09.TabIndex = 243
        Me.qtxtType4_09.TabStop = False
        '
        'qtxtType4_08
        '
        Me.qtxtType4_08.AllowNegativeNumbers = False
        Me.qtxtType4_08.AssociateLabel = Nothing
        Me.qtxtType4_08.AssociateLabelAutoSize = False
        Me.qtxtType4_08.AssociateLabelHighlightOnFocus = False
        Me.qtxtType4_08.AssociateLabelPadding = 0
        Me.qtxtType4_08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType4_08.AssociateLabelText = Nothing
        Me.qtxtType4_08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType4_08.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_08.ChangeBackColorOnFocus = True
        Me.qtxtType4_08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType4_08.Editable = False
        Me.qtxtType4_08.EnforceLowerCase = False
        Me.qtxtType4_08.EnforceNormalCase = False
        Me.qtxtType4_08.EnforceUpperCase = False
        Me.qtxtType4_08.HasAssociateLabel = False
        Me.qtxtType4_08.Location = New System.Drawing.Point(421, 13)
        Me.qtxtType4_08.MaxLength = 4
        Me.qtxtType4_08.MoneyPrecision = 2
        Me.qtxtType4_08.Name = "qtxtType4_08"
        Me.qtxtType4_08.ReadOnly = True
        Me.qtxtType4_08.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType4_08.TabIndex = 242
        Me.qtxtType4_08.TabStop = False
        '
        'qtxtType4_07
        '
        Me.qtxtType4_07.AllowNegativeNumbers = False
        Me.qtxtType4_07.AssociateLabel = Nothing
        Me.qtxtType4_07.AssociateLabelAutoSize = False
        Me.qtxtType4_07.AssociateLabelHighlightOnFocus = False
        Me.qtxtType4_07.AssociateLabelPadding = 0
        Me.qtxtType4_07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType4_07.AssociateLabelText = Nothing
        Me.qtxtType4_07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType4_07.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_07.ChangeBackColorOnFocus = True
        Me.qtxtType4_07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType4_07.Editable = False
        Me.qtxtType4_07.EnforceLowerCase = False
        Me.qtxtType4_07.EnforceNormalCase = False
        Me.qtxtType4_07.EnforceUpperCase = False
        Me.qtxtType4_07.HasAssociateLabel = False
        Me.qtxtType4_07.Location = New System.Drawing.Point(377, 13)
        Me.qtxtType4_07.MaxLength = 4
        Me.qtxtType4_07.MoneyPrecision = 2
        Me.qtxtType4_07.Name = "qtxtType4_07"
        Me.qtxtType4_07.ReadOnly = True
        Me.qtxtType4_07.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType4_07.TabIndex = 241
        Me.qtxtType4_07.TabStop = False
        '
        'qtxtType4_06
        '
        Me.qtxtType4_06.AllowNegativeNumbers = False
        Me.qtxtType4_06.AssociateLabel = Nothing
        Me.qtxtType4_06.AssociateLabelAutoSize = False
        Me.qtxtType4_06.AssociateLabelHighlightOnFocus = False
        Me.qtxtType4_06.AssociateLabelPadding = 0
        Me.qtxtType4_06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType4_06.AssociateLabelText = Nothing
        Me.qtxtType4_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType4_06.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_06.ChangeBackColorOnFocus = True
        Me.qtxtType4_06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType4_06.Editable = False
        Me.qtxtType4_06.EnforceLowerCase = False
        Me.qtxtType4_06.EnforceNormalCase = False
        Me.qtxtType4_06.EnforceUpperCase = False
        Me.qtxtType4_06.HasAssociateLabel = False
        Me.qtxtType4_06.Location = New System.Drawing.Point(333, 13)
        Me.qtxtType4_06.MaxLength = 4
        Me.qtxtType4_06.MoneyPrecision = 2
        Me.qtxtType4_06.Name = "qtxtType4_06"
        Me.qtxtType4_06.ReadOnly = True
        Me.qtxtType4_06.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType4_06.TabIndex = 240
        Me.qtxtType4_06.TabStop = False
        '
        'qtxtType4_05
        '
        Me.qtxtType4_05.AllowNegativeNumbers = False
        Me.qtxtType4_05.AssociateLabel = Nothing
        Me.qtxtType4_05.AssociateLabelAutoSize = False
        Me.qtxtType4_05.AssociateLabelHighlightOnFocus = False
        Me.qtxtType4_05.AssociateLabelPadding = 0
        Me.qtxtType4_05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType4_05.AssociateLabelText = Nothing
        Me.qtxtType4_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType4_05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_05.ChangeBackColorOnFocus = True
        Me.qtxtType4_05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType4_05.Editable = False
        Me.qtxtType4_05.EnforceLowerCase = False
        Me.qtxtType4_05.EnforceNormalCase = False
        Me.qtxtType4_05.EnforceUpperCase = False
        Me.qtxtType4_05.HasAssociateLabel = False
        Me.qtxtType4_05.Location = New System.Drawing.Point(289, 13)
        Me.qtxtType4_05.MaxLength = 4
        Me.qtxtType4_05.MoneyPrecision = 2
        Me.qtxtType4_05.Name = "qtxtType4_05"
        Me.qtxtType4_05.ReadOnly = True
        Me.qtxtType4_05.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType4_05.TabIndex = 239
        Me.qtxtType4_05.TabStop = False
        '
        'qtxtType4_04
        '
        Me.qtxtType4_04.AllowNegativeNumbers = False
        Me.qtxtType4_04.AssociateLabel = Nothing
        Me.qtxtType4_04.AssociateLabelAutoSize = False
        Me.qtxtType4_04.AssociateLabelHighlightOnFocus = False
        Me.qtxtType4_04.AssociateLabelPadding = 0
        Me.qtxtType4_04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType4_04.AssociateLabelText = Nothing
        Me.qtxtType4_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType4_04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_04.ChangeBackColorOnFocus = True
        Me.qtxtType4_04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType4_04.Editable = False
        Me.qtxtType4_04.EnforceLowerCase = False
        Me.qtxtType4_04.EnforceNormalCase = False
        Me.qtxtType4_04.EnforceUpperCase = False
        Me.qtxtType4_04.HasAssociateLabel = False
        Me.qtxtType4_04.Location = New System.Drawing.Point(245, 13)
        Me.qtxtType4_04.MaxLength = 4
        Me.qtxtType4_04.MoneyPrecision = 2
        Me.qtxtType4_04.Name = "qtxtType4_04"
        Me.qtxtType4_04.ReadOnly = True
        Me.qtxtType4_04.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType4_04.TabIndex = 238
        Me.qtxtType4_04.TabStop = False
        '
        'qtxtType4_03
        '
        Me.qtxtType4_03.AllowNegativeNumbers = False
        Me.qtxtType4_03.AssociateLabel = Nothing
        Me.qtxtType4_03.AssociateLabelAutoSize = False
        Me.qtxtType4_03.AssociateLabelHighlightOnFocus = False
        Me.qtxtType4_03.AssociateLabelPadding = 0
        Me.qtxtType4_03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType4_03.AssociateLabelText = Nothing
        Me.qtxtType4_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType4_03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_03.ChangeBackColorOnFocus = True
        Me.qtxtType4_03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType4_03.Editable = False
        Me.qtxtType4_03.EnforceLowerCase = False
        Me.qtxtType4_03.EnforceNormalCase = False
        Me.qtxtType4_03.EnforceUpperCase = False
        Me.qtxtType4_03.HasAssociateLabel = False
        Me.qtxtType4_03.Location = New System.Drawing.Point(201, 13)
        Me.qtxtType4_03.MaxLength = 4
        Me.qtxtType4_03.MoneyPrecision = 2
        Me.qtxtType4_03.Name = "qtxtType4_03"
        Me.qtxtType4_03.ReadOnly = True
        Me.qtxtType4_03.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType4_03.TabIndex = 237
        Me.qtxtType4_03.TabStop = False
        '
        'qtxtType4_02
        '
        Me.qtxtType4_02.AllowNegativeNumbers = False
        Me.qtxtType4_02.AssociateLabel = Nothing
        Me.qtxtType4_02.AssociateLabelAutoSize = False
        Me.qtxtType4_02.AssociateLabelHighlightOnFocus = False
        Me.qtxtType4_02.AssociateLabelPadding = 0
        Me.qtxtType4_02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType4_02.AssociateLabelText = Nothing
        Me.qtxtType4_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType4_02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_02.ChangeBackColorOnFocus = True
        Me.qtxtType4_02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType4_02.Editable = False
        Me.qtxtType4_02.EnforceLowerCase = False
        Me.qtxtType4_02.EnforceNormalCase = False
        Me.qtxtType4_02.EnforceUpperCase = False
        Me.qtxtType4_02.HasAssociateLabel = False
        Me.qtxtType4_02.Location = New System.Drawing.Point(157, 13)
        Me.qtxtType4_02.MaxLength = 4
        Me.qtxtType4_02.MoneyPrecision = 2
        Me.qtxtType4_02.Name = "qtxtType4_02"
        Me.qtxtType4_02.ReadOnly = True
        Me.qtxtType4_02.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType4_02.TabIndex = 236
        Me.qtxtType4_02.TabStop = False
        '
        'qtxtType4_01
        '
        Me.qtxtType4_01.AllowNegativeNumbers = False
        Me.qtxtType4_01.AssociateLabel = Nothing
        Me.qtxtType4_01.AssociateLabelAutoSize = False
        Me.qtxtType4_01.AssociateLabelHighlightOnFocus = False
        Me.qtxtType4_01.AssociateLabelPadding = 0
        Me.qtxtType4_01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType4_01.AssociateLabelText = Nothing
        Me.qtxtType4_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType4_01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_01.ChangeBackColorOnFocus = True
        Me.qtxtType4_01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType4_01.Editable = False
        Me.qtxtType4_01.EnforceLowerCase = False
        Me.qtxtType4_01.EnforceNormalCase = False
        Me.qtxtType4_01.EnforceUpperCase = False
        Me.qtxtType4_01.HasAssociateLabel = False
        Me.qtxtType4_01.Location = New System.Drawing.Point(111, 13)
        Me.qtxtType4_01.MaxLength = 4
        Me.qtxtType4_01.MoneyPrecision = 2
        Me.qtxtType4_01.Name = "qtxtType4_01"
        Me.qtxtType4_01.ReadOnly = True
        Me.qtxtType4_01.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType4_01.TabIndex = 234
        Me.qtxtType4_01.TabStop = False
        '
        'grpType3
        '
        Me.grpType3.Controls.Add(Me.lblType3)
        Me.grpType3.Controls.Add(Me.qbtnTypeSel3)
        Me.grpType3.Controls.Add(Me.qtxtType3_10)
        Me.grpType3.Controls.Add(Me.qtxtType3_09)
        Me.grpType3.Controls.Add(Me.qtxtType3_08)
        Me.grpType3.Controls.Add(Me.qtxtType3_07)
        Me.grpType3.Controls.Add(Me.qtxtType3_06)
        Me.grpType3.Controls.Add(Me.qtxtType3_05)
        Me.grpType3.Controls.Add(Me.qtxtType3_04)
        Me.grpType3.Controls.Add(Me.qtxtType3_03)
        Me.grpType3.Controls.Add(Me.qtxtType3_02)
        Me.grpType3.Controls.Add(Me.qtxtType3_01)
        Me.grpType3.Location = New System.Drawing.Point(314, 116)
        Me.grpType3.Name = "grpType3"
        Me.grpType3.Size = New System.Drawing.Size(557, 39)
        Me.grpType3.TabIndex = 278
        Me.grpType3.TabStop = False
        '
        'lblType3
        '
        Me.lblType3.AutoSize = True
        Me.lblType3.Location = New System.Drawing.Point(66, 16)
        Me.lblType3.Name = "lblType3"
        Me.lblType3.Size = New System.Drawing.Size(37, 13)
        Me.lblType3.TabIndex = 245
        Me.lblType3.Text = "Type :"
        '
        'qbtnTypeSel3
        '
        Me.qbtnTypeSel3.DisabledImage = Nothing
        Me.qbtnTypeSel3.DisabledImageFileName = Nothing
        Me.qbtnTypeSel3.EnabledImage = Nothing
        Me.qbtnTypeSel3.EnabledImageFileName = Nothing
        Me.qbtnTypeSel3.HighlightColor = System.Drawing.Color.Blue
        Me.qbtnTypeSel3.HighlightOnMouseHover = True
        Me.qbtnTypeSel3.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.qbtnTypeSel3.HighlightRectOffset = 5
        Me.qbtnTypeSel3.HighlightWidth = 1.0!
        Me.qbtnTypeSel3.Location = New System.Drawing.Point(6, 12)
        Me.qbtnTypeSel3.Name = "qbtnTypeSel3"
        Me.qbtnTypeSel3.Size = New System.Drawing.Size(54, 21)
        Me.qbtnTypeSel3.TabIndex = 7
        Me.qbtnTypeSel3.Text = "Select"
        Me.qbtnTypeSel3.UseVisualStyleBackColor = True
        '
        'qtxtType3_10
        '
        Me.qtxtType3_10.AllowNegativeNumbers = False
        Me.qtxtType3_10.AssociateLabel = Nothing
        Me.qtxtType3_10.AssociateLabelAutoSize = False
        Me.qtxtType3_10.AssociateLabelHighlightOnFocus = False
        Me.qtxtType3_10.AssociateLabelPadding = 0
        Me.qtxtType3_10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType3_10.AssociateLabelText = Nothing
        Me.qtxtType3_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType3_10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_10.ChangeBackColorOnFocus = True
        Me.qtxtType3_10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType3_10.Editable = False
        Me.qtxtType3_10.EnforceLowerCase = False
        Me.qtxtType3_10.EnforceNormalCase = False
        Me.qtxtType3_10.EnforceUpperCase = False
        Me.qtxtType3_10.HasAssociateLabel = False
        Me.qtxtType3_10.Location = New System.Drawing.Point(509, 13)
        Me.qtxtType3_10.MaxLength = 4
        Me.qtxtType3_10.MoneyPrecision = 2
        Me.qtxtType3_10.Name = "qtxtType3_10"
        Me.qtxtType3_10.ReadOnly = True
        Me.qtxtType3_10.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType3_10.TabIndex = 244
        Me.qtxtType3_10.TabStop = False
        '
        'qtxtType3_09
        '
        Me.qtxtType3_09.AllowNegativeNumbers = False
        Me.qtxtType3_09.AssociateLabel = Nothing
        Me.qtxtType3_09.AssociateLabelAutoSize = False
        Me.qtxtType3_09.AssociateLabelHighlightOnFocus = False
        Me.qtxtType3_09.AssociateLabelPadding = 0
        Me.qtxtType3_09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType3_09.AssociateLabelText = Nothing
        Me.qtxtType3_09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType3_09.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_09.ChangeBackColorOnFocus = True
        Me.qtxtType3_09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType3_09.Editable = False
        Me.qtxtType3_09.EnforceLowerCase = False
        Me.qtxtType3_09.EnforceNormalCase = False
        Me.qtxtType3_09.EnforceUpperCase = False
        Me.qtxtType3_09.HasAssociateLabel = False
        Me.qtxtType3_09.Location = New System.Drawing.Point(465, 13)
        Me.qtxtType3_09.MaxLength = 4
        Me.qtxtType3_09.MoneyPrecision = 2
        Me.qtxtType3_09.Name = "qtxtType3_09"
        Me.qtxtType3_09.ReadOnly = True
        Me.qtxtType3_09.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType3_09.TabIndex = 243
        Me.qtxtType3_09.TabStop = False
        '
        'qtxtType3_08
        '
        Me.qtxtType3_08.AllowNegativeNumbers = False
        Me.qtxtType3_08.AssociateLabel = Nothing
        Me.qtxtType3_08.AssociateLabelAutoSize = False
        Me.qtxtType3_08.AssociateLabelHighlightOnFocus = False
        Me.qtxtType3_08.AssociateLabelPadding = 0
        Me.qtxtType3_08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType3_08.AssociateLabelText = Nothing
        Me.qtxtType3_08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType3_08.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_08.ChangeBackColorOnFocus = True
        Me.qtxtType3_08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType3_08.Editable = False
        Me.qtxtType3_08.EnforceLowerCase = False
        Me.qtxtType3_08.EnforceNormalCase = False
        Me.qtxtType3_08.EnforceUpperCase = False
        Me.qtxtType3_08.HasAssociateLabel = False
        Me.qtxtType3_08.Location = New System.Drawing.Point(421, 13)
        Me.qtxtType3_08.MaxLength = 4
        Me.qtxtType3_08.MoneyPrecision = 2
        Me.qtxtType3_08.Name = "qtxtType3_08"
        Me.qtxtType3_08.ReadOnly = True
        Me.qtxtType3_08.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType3_08.TabIndex = 242
        Me.qtxtType3_08.TabStop = False
        '
        'qtxtType3_07
        '
        Me.qtxtType3_07.AllowNegativeNumbers = False
        Me.qtxtType3_07.AssociateLabel = Nothing
        Me.qtxtType3_07.AssociateLabelAutoSize = False
        Me.qtxtType3_07.AssociateLabelHighlightOnFocus = False
        Me.qtxtType3_07.AssociateLabelPadding = 0
        Me.qtxtType3_07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType3_07.AssociateLabelText = Nothing
        Me.qtxtType3_07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType3_07.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_07.ChangeBackColorOnFocus = True
        Me.qtxtType3_07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType3_07.Editable = False
        Me.qtxtType3_07.EnforceLowerCase = False
        Me.qtxtType3_07.EnforceNormalCase = False
        Me.qtxtType3_07.EnforceUpperCase = False
        Me.qtxtType3_07.HasAssociateLabel = False
        Me.qtxtType3_07.Location = New System.Drawing.Point(377, 13)
        Me.qtxtType3_07.MaxLength = 4
        Me.qtxtType3_07.MoneyPrecision = 2
        Me.qtxtType3_07.Name = "qtxtType3_07"
        Me.qtxtType3_07.ReadOnly = True
        Me.qtxtType3_07.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType3_07.TabIndex = 241
        Me.qtxtType3_07.TabStop = False
        '
        'qtxtType3_06
        '
        Me.qtxtType3_06.AllowNegativeNumbers = False
        Me.qtxtType3_06.AssociateLabel = Nothing
        Me.qtxtType3_06.AssociateLabelAutoSize = False
        Me.qtxtType3_06.AssociateLabelHighlightOnFocus = False
        Me.qtxtType3_06.AssociateLabelPadding = 0
        Me.qtxtType3_06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType3_06.AssociateLabelText = Nothing
        Me.qtxtType3_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType3_06.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_06.ChangeBackColorOnFocus = True
        Me.qtxtType3_06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType3_06.Editable = False
        Me.qtxtType3_06.EnforceLowerCase = False
        Me.qtxtType3_06.EnforceNormalCase = False
        Me.qtxtType3_06.EnforceUpperCase = False
        Me.qtxtType3_06.HasAssociateLabel = False
        Me.qtxtType3_06.Location = New System.Drawing.Point(333, 13)
        Me.qtxtType3_06.MaxLength = 4
        Me.qtxtType3_06.MoneyPrecision = 2
        Me.qtxtType3_06.Name = "qtxtType3_06"
        Me.qtxtType3_06.ReadOnly = True
        Me.qtxtType3_06.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType3_06.TabIndex = 240
        Me.qtxtType3_06.TabStop = False
        '
        'qtxtType3_05
        '
        Me.qtxtType3_05.AllowNegativeNumbers = False
        Me.qtxtType3_05.AssociateLabel = Nothing
        Me.qtxtType3_05.AssociateLabelAutoSize = False
        Me.qtxtType3_05.AssociateLabelHighlightOnFocus = False
        Me.qtxtType3_05.AssociateLabelPadding = 0
        Me.qtxtType3_05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType3_05.AssociateLabelText = Nothing
        Me.qtxtType3_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType3_05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_05.ChangeBackColorOnFocus = True
        Me.qtxtType3_05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType3_05.Editable = False
        Me.qtxtType3_05.EnforceLowerCase = False
        Me.qtxtType3_05.EnforceNormalCase = False
        Me.qtxtType3_05.EnforceUpperCase = False
        Me.qtxtType3_05.HasAssociateLabel = False
        Me.qtxtType3_05.Location = New System.Drawing.Point(289, 13)
        Me.qtxtType3_05.MaxLength = 4
        Me.qtxtType3_05.MoneyPrecision = 2
        Me.qtxtType3_05.Name = "qtxtType3_05"
        Me.qtxtType3_05.ReadOnly = True
        Me.qtxtType3_05.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType3_05.TabIndex = 239
        Me.qtxtType3_05.TabStop = False
        '
        'qtxtType3_04
        '
        Me.qtxtType3_04.AllowNegativeNumbers = False
        Me.qtxtType3_04.AssociateLabel = Nothing
        Me.qtxtType3_04.AssociateLabelAutoSize = False
        Me.qtxtType3_04.AssociateLabelHighlightOnFocus = False
        Me.qtxtType3_04.AssociateLabelPadding = 0
        Me.qtxtType3_04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType3_04.AssociateLabelText = Nothing
        Me.qtxtType3_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType3_04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_04.ChangeBackColorOnFocus = True
        Me.qtxtType3_04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType3_04.Editable = False
        Me.qtxtType3_04.EnforceLowerCase = False
        Me.qtxtType3_04.EnforceNormalCase = False
        Me.qtxtType3_04.EnforceUpperCase = False
        Me.qtxtType3_04.HasAssociateLabel = False
        Me.qtxtType3_04.Location = New System.Drawing.Point(245, 13)
        Me.qtxtType3_04.MaxLength = 4
        Me.qtxtType3_04.MoneyPrecision = 2
        Me.qtxtType3_04.Name = "qtxtType3_04"
        Me.qtxtType3_04.ReadOnly = True
        Me.qtxtType3_04.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType3_04.TabIndex = 238
        Me.qtxtType3_04.TabStop = False
        '
        'qtxtType3_03
        '
        Me.qtxtType3_03.AllowNegativeNumbers = False
        Me.qtxtType3_03.AssociateLabel = Nothing
        Me.qtxtType3_03.AssociateLabelAutoSize = False
        Me.qtxtType3_03.AssociateLabelHighlightOnFocus = False
        Me.qtxtType3_03.AssociateLabelPadding = 0
        Me.qtxtType3_03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType3_03.AssociateLabelText = Nothing
        Me.qtxtType3_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType3_03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_03.ChangeBackColorOnFocus = True
        Me.qtxtType3_03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType3_03.Editable = False
        Me.qtxtType3_03.EnforceLowerCase = False
        Me.qtxtType3_03.EnforceNormalCase = False
        Me.qtxtType3_03.EnforceUpperCase = False
        Me.qtxtType3_03.HasAssociateLabel = False
        Me.qtxtType3_03.Location = New System.Drawing.Point(201, 13)
        Me.qtxtType3_03.MaxLength = 4
        Me.qtxtType3_03.MoneyPrecision = 2
        Me.qtxtType3_03.Name = "qtxtType3_03"
        Me.qtxtType3_03.ReadOnly = True
        Me.qtxtType3_03.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType3_03.TabIndex = 237
        Me.qtxtType3_03.TabStop = False
        '
        'qtxtType3_02
        '
        Me.qtxtType3_02.AllowNegativeNumbers = False
        Me.qtxtType3_02.AssociateLabel = Nothing
        Me.qtxtType3_02.AssociateLabelAutoSize = False
        Me.qtxtType3_02.AssociateLabelHighlightOnFocus = False
        Me.qtxtType3_02.AssociateLabelPadding = 0
        Me.qtxtType3_02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType3_02.AssociateLabelText = Nothing
        Me.qtxtType3_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType3_02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_02.ChangeBackColorOnFocus = True
        Me.qtxtType3_02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType3_02.Editable = False
        Me.qtxtType3_02.EnforceLowerCase = False
        Me.qtxtType3_02.EnforceNormalCase = False
        Me.qtxtType3_02.EnforceUpperCase = False
        Me.qtxtType3_02.HasAssociateLabel = False
        Me.qtxtType3_02.Location = New System.Drawing.Point(157, 13)
        Me.qtxtType3_02.MaxLength = 4
        Me.qtxtType3_02.MoneyPrecision = 2
        Me.qtxtType3_02.Name = "qtxtType3_02"
        Me.qtxtType3_02.ReadOnly = True
        Me.qtxtType3_02.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType3_02.TabIndex = 236
        Me.qtxtType3_02.TabStop = False
        '
        'qtxtType3_01
        '
        Me.qtxtType3_01.AllowNegativeNumbers = False
        Me.qtxtType3_01.AssociateLabel = Nothing
        Me.qtxtType3_01.AssociateLabelAutoSize = False
        Me.qtxtType3_01.AssociateLabelHighlightOnFocus = False
        Me.qtxtType3_01.AssociateLabelPadding = 0
        Me.qtxtType3_01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType3_01.AssociateLabelText = Nothing
        Me.qtxtType3_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType3_01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_01.ChangeBackColorOnFocus = True
        Me.qtxtType3_01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType3_01.Editable = False
        Me.qtxtType3_01.EnforceLowerCase = False
        Me.qtxtType3_01.EnforceNormalCase = False
        Me.qtxtType3_01.EnforceUpperCase = False
        Me.qtxtType3_01.HasAssociateLabel = False
        Me.qtxtType3_01.Location = New System.Drawing.Point(111, 13)
        Me.qtxtType3_01.MaxLength = 4
        Me.qtxtType3_01.MoneyPrecision = 2
        Me.qtxtType3_01.Name = "qtxtType3_01"
        Me.qtxtType3_01.ReadOnly = True
        Me.qtxtType3_01.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType3_01.TabIndex = 234
        Me.qtxtType3_01.TabStop = False
        '
        'grpType2
        '
        Me.grpType2.Controls.Add(Me.lblType2)
        Me.grpType2.Controls.Add(Me.qbtnTypeSel2)
        Me.grpType2.Controls.Add(Me.qtxtType2_10)
        Me.grpType2.Controls.Add(Me.qtxtType2_09)
        Me.grpType2.Controls.Add(Me.qtxtType2_08)
        Me.grpType2.Controls.Add(Me.qtxtType2_07)
        Me.grpType2.Controls.Add(Me.qtxtType2_06)
        Me.grpType2.Controls.Add(Me.qtxtType2_05)
        Me.grpType2.Controls.Add(Me.qtxtType2_04)
        Me.grpType2.Controls.Add(Me.qtxtType2_03)
        Me.grpType2.Controls.Add(Me.qtxtType2_02)
        Me.grpType2.Controls.Add(Me.qtxtType2_01)
        Me.grpType2.Location = New System.Drawing.Point(314, 77)
        Me.grpType2.Name = "grpType2"
        Me.grpType2.Size = New System.Drawing.Size(557, 39)
        Me.grpType2.TabIndex = 277
        Me.grpType2.TabStop = False
        '
        'lblType2
        '
        Me.lblType2.AutoSize = True
        Me.lblType2.Location = New System.Drawing.Point(66, 16)
        Me.lblType2.Name = "lblType2"
        Me.lblType2.Size = New System.Drawing.Size(37, 13)
        Me.lblType2.TabIndex = 245
        Me.lblType2.Text = "Type :"
        '
        'qbtnTypeSel2
        '
        Me.qbtnTypeSel2.DisabledImage = Nothing
        Me.qbtnTypeSel2.DisabledImageFileName = Nothing
        Me.qbtnTypeSel2.EnabledImage = Nothing
        Me.qbtnTypeSel2.EnabledImageFileName = Nothing
        Me.qbtnTypeSel2.HighlightColor = System.Drawing.Color.Blue
        Me.qbtnTypeSel2.HighlightOnMouseHover = True
        Me.qbtnTypeSel2.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.qbtnTypeSel2.HighlightRectOffset = 5
        Me.qbtnTypeSel2.HighlightWidth = 1.0!
        Me.qbtnTypeSel2.Location = New System.Drawing.Point(6, 12)
        Me.qbtnTypeSel2.Name = "qbtnTypeSel2"
        Me.qbtnTypeSel2.Size = New System.Drawing.Size(54, 21)
        Me.qbtnTypeSel2.TabIndex = 5
        Me.qbtnTypeSel2.Text = "Select"
        Me.qbtnTypeSel2.UseVisualStyleBackColor = True
        '
        'qtxtType2_10
        '
        Me.qtxtType2_10.AllowNegativeNumbers = False
        Me.qtxtType2_10.AssociateLabel = Nothing
        Me.qtxtType2_10.AssociateLabelAutoSize = False
        Me.qtxtType2_10.AssociateLabelHighlightOnFocus = False
        Me.qtxtType2_10.AssociateLabelPadding = 0
        Me.qtxtType2_10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType2_10.AssociateLabelText = Nothing
        Me.qtxtType2_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType2_10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_10.ChangeBackColorOnFocus = True
        Me.qtxtType2_10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType2_10.Editable = False
        Me.qtxtType2_10.EnforceLowerCase = False
        Me.qtxtType2_10.EnforceNormalCase = False
        Me.qtxtType2_10.EnforceUpperCase = False
        Me.qtxtType2_10.HasAssociateLabel = False
        Me.qtxtType2_10.Location = New System.Drawing.Point(509, 13)
        Me.qtxtType2_10.MaxLength = 4
        Me.qtxtType2_10.MoneyPrecision = 2
        Me.qtxtType2_10.Name = "qtxtType2_10"
        Me.qtxtType2_10.ReadOnly = True
        Me.qtxtType2_10.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType2_10.TabIndex = 244
        Me.qtxtType2_10.TabStop = False
        '
        'qtxtType2_09
        '
        Me.qtxtType2_09.AllowNegativeNumbers = False
        Me.qtxtType2_09.AssociateLabel = Nothing
        Me.qtxtType2_09.AssociateLabelAutoSize = False
        Me.qtxtType2_09.AssociateLabelHighlightOnFocus = False
        Me.qtxtType2_09.AssociateLabelPadding = 0
        Me.qtxtType2_09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType2_09.AssociateLabelText = Nothing
        Me.qtxtType2_09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType2_09.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_09.ChangeBackColorOnFocus = True
        Me.qtxtType2_09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType2_09.Editable = False
        Me.qtxtType2_09.EnforceLowerCase = False
        Me.qtxtType2_09.EnforceNormalCase = False
        Me.qtxtType2_09.EnforceUpperCase = False
        Me.qtxtType2_09.HasAssociateLabel = False
        Me.qtxtType2_09.Location = New System.Drawing.Point(465, 13)
        Me.qtxtType2_09.MaxLength = 4
        Me.qtxtType2_09.MoneyPrecision = 2
        Me.qtxtType2_09.Name = "qtxtType2_09"
        Me.qtxtType2_09.ReadOnly = True
        Me.qtxtType2_09.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType2_09.TabIndex = 243
        Me.qtxtType2_09.TabStop = False
        '
        'qtxtType2_08
        '
        Me.qtxtType2_08.AllowNegativeNumbers = False
        Me.qtxtType2_08.AssociateLabel = Nothing
        Me.qtxtType2_08.AssociateLabelAutoSize = False
        Me.qtxtType2_08.AssociateLabelHighlightOnFocus = False
        Me.qtxtType2_08.AssociateLabelPadding = 0
        Me.qtxtType2_08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType2_08.AssociateLabelText = Nothing
        Me.qtxtType2_08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType2_08.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_08.ChangeBackColorOnFocus = True
        Me.qtxtType2_08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType2_08.Editable = False
        Me.qtxtType2_08.EnforceLowerCase = False
        Me.qtxtType2_08.EnforceNormalCase = False
        Me.qtxtType2_08.EnforceUpperCase = False
        Me.qtxtType2_08.HasAssociateLabel = False
        Me.qtxtType2_08.Location = New System.Drawing.Point(421, 13)
        Me.qtxtType2_08.MaxLength = 4
        Me.qtxtType2_08.MoneyPrecision = 2
        Me.qtxtType2_08.Name = "qtxtType2_08"
        Me.qtxtType2_08.ReadOnly = True
        Me.qtxtType2_08.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType2_08.TabIndex = 242
        Me.qtxtType2_08.TabStop = False
        '
        'qtxtType2_07
        '
        Me.qtxtType2_07.AllowNegativeNumbers = False
        Me.qtxtType2_07.AssociateLabel = Nothing
        Me.qtxtType2_07.AssociateLabelAutoSize = False
        Me.qtxtType2_07.AssociateLabelHighlightOnFocus = False
        Me.qtxtType2_07.AssociateLabelPadding = 0
        Me.qtxtType2_07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType2_07.AssociateLabelText = Nothing
        Me.qtxtType2_07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType2_07.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_07.ChangeBackColorOnFocus = True
        Me.qtxtType2_07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType2_07.Editable = False
        Me.qtxtType2_07.EnforceLowerCase = False
        Me.qtxtType2_07.EnforceNormalCase = False
        Me.qtxtType2_07.EnforceUpperCase = False
        Me.qtxtType2_07.HasAssociateLabel = False
        Me.qtxtType2_07.Location = New System.Drawing.Point(377, 13)
        Me.qtxtType2_07.MaxLength = 4
        Me.qtxtType2_07.MoneyPrecision = 2
        Me.qtxtType2_07.Name = "qtxtType2_07"
        Me.qtxtType2_07.ReadOnly = True
        Me.qtxtType2_07.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType2_07.TabIndex = 241
        Me.qtxtType2_07.TabStop = False
        '
        'qtxtType2_06
        '
        Me.qtxtType2_06.AllowNegativeNumbers = False
        Me.qtxtType2_06.AssociateLabel = Nothing
        Me.qtxtType2_06.AssociateLabelAutoSize = False
        Me.qtxtType2_06.AssociateLabelHighlightOnFocus = False
        Me.qtxtType2_06.AssociateLabelPadding = 0
        Me.qtxtType2_06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType2_06.AssociateLabelText = Nothing
        Me.qtxtType2_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType2_06.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_06.ChangeBackColorOnFocus = True
        Me.qtxtType2_06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType2_06.Editable = False
        Me.qtxtType2_06.EnforceLowerCase = False
        Me.qtxtType2_06.EnforceNormalCase = False
        Me.qtxtType2_06.EnforceUpperCase = False
        Me.qtxtType2_06.HasAssociateLabel = False
        Me.qtxtType2_06.Location = New System.Drawing.Point(333, 13)
        Me.qtxtType2_06.MaxLength = 4
        Me.qtxtType2_06.MoneyPrecision = 2
        Me.qtxtType2_06.Name = "qtxtType2_06"
        Me.qtxtType2_06.ReadOnly = True
        Me.qtxtType2_06.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType2_06.TabIndex = 240
        Me.qtxtType2_06.TabStop = False
        '
        'qtxtType2_05
        '
        Me.qtxtType2_05.AllowNegativeNumbers = False
        Me.qtxtType2_05.AssociateLabel = Nothing
        Me.qtxtType2_05.AssociateLabelAutoSize = False
        Me.qtxtType2_05.AssociateLabelHighlightOnFocus = False
        Me.qtxtType2_05.AssociateLabelPadding = 0
        Me.qtxtType2_05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType2_05.AssociateLabelText = Nothing
        Me.qtxtType2_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType2_05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_05.ChangeBackColorOnFocus = True
        Me.qtxtType2_05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType2_05.Editable = False
        Me.qtxtType2_05.EnforceLowerCase = False
        Me.qtxtType2_05.EnforceNormalCase = False
        Me.qtxtType2_05.EnforceUpperCase = False
        Me.qtxtType2_05.HasAssociateLabel = False
        Me.qtxtType2_05.Location = New System.Drawing.Point(289, 13)
        Me.qtxtType2_05.MaxLength = 4
        Me.qtxtType2_05.MoneyPrecision = 2
        Me.qtxtType2_05.Name = "qtxtType2_05"
        Me.qtxtType2_05.ReadOnly = True
        Me.qtxtType2_05.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType2_05.TabIndex = 239
        Me.qtxtType2_05.TabStop = False
        '
        'qtxtType2_04
        '
        Me.qtxtType2_04.AllowNegativeNumbers = False
        Me.qtxtType2_04.AssociateLabel = Nothing
        Me.qtxtType2_04.AssociateLabelAutoSize = False
        Me.qtxtType2_04.AssociateLabelHighlightOnFocus = False
        Me.qtxtType2_04.AssociateLabelPadding = 0
        Me.qtxtType2_04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType2_04.AssociateLabelText = Nothing
        Me.qtxtType2_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType2_04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_04.ChangeBackColorOnFocus = True
        Me.qtxtType2_04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType2_04.Editable = False
        Me.qtxtType2_04.EnforceLowerCase = False
        Me.qtxtType2_04.EnforceNormalCase = False
        Me.qtxtType2_04.EnforceUpperCase = False
        Me.qtxtType2_04.HasAssociateLabel = False
        Me.qtxtType2_04.Location = New System.Drawing.Point(245, 13)
        Me.qtxtType2_04.MaxLength = 4
        Me.qtxtType2_04.MoneyPrecision = 2
        Me.qtxtType2_04.Name = "qtxtType2_04"
        Me.qtxtType2_04.ReadOnly = True
        Me.qtxtType2_04.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType2_04.TabIndex = 238
        Me.qtxtType2_04.TabStop = False
        '
        'qtxtType2_03
        '
        Me.qtxtType2_03.AllowNegativeNumbers = False
        Me.qtxtType2_03.AssociateLabel = Nothing
        Me.qtxtType2_03.AssociateLabelAutoSize = False
        Me.qtxtType2_03.AssociateLabelHighlightOnFocus = False
        Me.qtxtType2_03.AssociateLabelPadding = 0
        Me.qtxtType2_03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType2_03.AssociateLabelText = Nothing
        Me.qtxtType2_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType2_03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_03.ChangeBackColorOnFocus = True
        Me.qtxtType2_03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType2_03.Editable = False
        Me.qtxtType2_03.EnforceLowerCase = False
        Me.qtxtType2_03.EnforceNormalCase = False
        Me.qtxtType2_03.EnforceUpperCase = False
        Me.qtxtType2_03.HasAssociateLabel = False
        Me.qtxtType2_03.Location = New System.Drawing.Point(201, 13)
        Me.qtxtType2_03.MaxLength = 4
        Me.qtxtType2_03.MoneyPrecision = 2
        Me.qtxtType2_03.Name = "qtxtType2_03"
        Me.qtxtType2_03.ReadOnly = True
        Me.qtxtType2_03.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType2_03.TabIndex = 237
        Me.qtxtType2_03.TabStop = False
        '
        'qtxtType2_02
        '
        Me.qtxtType2_02.AllowNegativeNumbers = False
        Me.qtxtType2_02.AssociateLabel = Nothing
        Me.qtxtType2_02.AssociateLabelAutoSize = False
        Me.qtxtType2_02.AssociateLabelHighlightOnFocus = False
        Me.qtxtType2_02.AssociateLabelPadding = 0
        Me.qtxtType2_02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType2_02.AssociateLabelText = Nothing
        Me.qtxtType2_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType2_02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_02.ChangeBackColorOnFocus = True
        Me.qtxtType2_02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType2_02.Editable = False
        Me.qtxtType2_02.EnforceLowerCase = False
        Me.qtxtType2_02.EnforceNormalCase = False
        Me.qtxtType2_02.EnforceUpperCase = False
        Me.qtxtType2_02.HasAssociateLabel = False
        Me.qtxtType2_02.Location = New System.Drawing.Point(157, 13)
        Me.qtxtType2_02.MaxLength = 4
        Me.qtxtType2_02.MoneyPrecision = 2
        Me.qtxtType2_02.Name = "qtxtType2_02"
        Me.qtxtType2_02.ReadOnly = True
        Me.qtxtType2_02.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType2_02.TabIndex = 236
        Me.qtxtType2_02.TabStop = False
        '
        'qtxtType2_01
        '
        Me.qtxtType2_01.AllowNegativeNumbers = False
        Me.qtxtType2_01.AssociateLabel = Nothing
        Me.qtxtType2_01.AssociateLabelAutoSize = False
        Me.qtxtType2_01.AssociateLabelHighlightOnFocus = False
        Me.qtxtType2_01.AssociateLabelPadding = 0
        Me.qtxtType2_01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtType2_01.AssociateLabelText = Nothing
        Me.qtxtType2_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType2_01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_01.ChangeBackColorOnFocus = True
        Me.qtxtType2_01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtType2_01.Editable = False
        Me.qtxtType2_01.EnforceLowerCase = False
        Me.qtxtType2_01.EnforceNormalCase = False
        Me.qtxtType2_01.EnforceUpperCase = False
        Me.qtxtType2_01.HasAssociateLabel = False
        Me.qtxtType2_01.Location = New System.Drawing.Point(111, 13)
        Me.qtxtType2_01.MaxLength = 4
        Me.qtxtType2_01.MoneyPrecision = 2
        Me.qtxtType2_01.Name = "qtxtType2_01"
        Me.qtxtType2_01.ReadOnly = True
        Me.qtxtType2_01.Size = New System.Drawing.Size(36, 20)
        Me.qtxtType2_01.TabIndex = 234
        Me.qtxtType2_01.TabStop = False
        '
        'grpSite
        '
        Me.grpSite.Controls.Add(Me.qbtnSiteSel)
        Me.grpSite.Controls.Add(Me.qtxtSite10)
        Me.grpSite.Controls.Add(Me.qtxtSite09)
        Me.grpSite.Controls.Add(Me.qtxtSite08)
        Me.grpSite.Controls.Add(Me.qtxtSite07)
        Me.grpSite.Controls.Add(Me.qtxtSite06)
        Me.grpSite.Controls.Add(Me.qtxtSite05)
        Me.grpSite.Controls.Add(Me.qtxtSite04)
        Me.grpSite.Controls.Add(Me.qtxtSite03)
        Me.grpSite.Controls.Add(Me.qtxtSite02)
        Me.grpSite.Controls.Add(Me.qtxtSite01)
        Me.grpSite.Location = New System.Drawing.Point(184, 239)
        Me.grpSite.Name = "grpSite"
        Me.grpSite.Size = New System.Drawing.Size(513, 52)
        Me.grpSite.TabIndex = 270
        Me.grpSite.TabStop = False
        Me.grpSite.Text = "Site"
        '
        'qbtnSiteSel
        '
        Me.qbtnSiteSel.DisabledImage = Nothing
        Me.qbtnSiteSel.DisabledImageFileName = Nothing
        Me.qbtnSiteSel.EnabledImage = Nothing
        Me.qbtnSiteSel.EnabledImageFileName = Nothing
        Me.qbtnSiteSel.HighlightColor = System.Drawing.Color.Blue
        Me.qbtnSiteSel.HighlightOnMouseHover = True
        Me.qbtnSiteSel.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.qbtnSiteSel.HighlightRectOffset = 5
        Me.qbtnSiteSel.HighlightWidth = 1.0!
        Me.qbtnSiteSel.Location = New System.Drawing.Point(6, 19)
        Me.qbtnSiteSel.Name = "qbtnSiteSel"
        Me.qbtnSiteSel.Size = New System.Drawing.Size(54, 21)
        Me.qbtnSiteSel.TabIndex = 12
        Me.qbtnSiteSel.Text = "Select"
        Me.qbtnSiteSel.UseVisualStyleBackColor = True
        '
        'qtxtSite10
        '
        Me.qtxtSite10.AllowNegativeNumbers = False
        Me.qtxtSite10.AssociateLabel = Nothing
        Me.qtxtSite10.AssociateLabelAutoSize = False
        Me.qtxtSite10.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite10.AssociateLabelPadding = 0
        Me.qtxtSite10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSite10.AssociateLabelText = Nothing
        Me.qtxtSite10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite10.ChangeBackColorOnFocus = True
        Me.qtxtSite10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtSite10.Editable = False
        Me.qtxtSite10.EnforceLowerCase = False
        Me.qtxtSite10.EnforceNormalCase = False
        Me.qtxtSite10.EnforceUpperCase = False
        Me.qtxtSite10.HasAssociateLabel = False
        Me.qtxtSite10.Location = New System.Drawing.Point(464, 19)
        Me.qtxtSite10.MaxLength = 4
        Me.qtxtSite10.MoneyPrecision = 2
        Me.qtxtSite10.Name = "qtxtSite10"
        Me.qtxtSite10.ReadOnly = True
        Me.qtxtSite10.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite10.TabIndex = 244
        Me.qtxtSite10.TabStop = False
        '
        'qtxtSite09
        '
        Me.qtxtSite09.AllowNegativeNumbers = False
        Me.qtxtSite09.AssociateLabel = Nothing
        Me.qtxtSite09.AssociateLabelAutoSize = False
        Me.qtxtSite09.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite09.AssociateLabelPadding = 0
        Me.qtxtSite09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSite09.AssociateLabelText = Nothing
        Me.qtxtSite09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite09.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite09.ChangeBackColorOnFocus = True
        Me.qtxtSite09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtSite09.Editable = False
        Me.qtxtSite09.EnforceLowerCase = False
        Me.qtxtSite09.EnforceNormalCase = False
        Me.qtxtSite09.EnforceUpperCase = False
        Me.qtxtSite09.HasAssociateLabel = False
        Me.qtxtSite09.Location = New System.Drawing.Point(420, 19)
        Me.qtxtSite09.MaxLength = 4
        Me.qtxtSite09.MoneyPrecision = 2
        Me.qtxtSite09.Name = "qtxtSite09"
        Me.qtxtSite09.ReadOnly = True
        Me.qtxtSite09.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite09.TabIndex = 243
        Me.qtxtSite09.TabStop = False
        '
        'qtxtSite08
        '
        Me.qtxtSite08.AllowNegativeNumbers = False
        Me.qtxtSite08.AssociateLabel = Nothing
        Me.qtxtSite08.AssociateLabelAutoSize = False
        Me.qtxtSite08.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite08.AssociateLabelPadding = 0
        Me.qtxtSite08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSite08.AssociateLabelText = Nothing
        Me.qtxtSite08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite08.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite08.ChangeBackColorOnFocus = True
        Me.qtxtSite08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtSite08.Editable = False
        Me.qtxtSite08.EnforceLowerCase = False
        Me.qtxtSite08.EnforceNormalCase = False
        Me.qtxtSite08.EnforceUpperCase = False
        Me.qtxtSite08.HasAssociateLabel = False
        Me.qtxtSite08.Location = New System.Drawing.Point(376, 19)
        Me.qtxtSite08.MaxLength = 4
        Me.qtxtSite08.MoneyPrecision = 2
        Me.qtxtSite08.Name = "qtxtSite08"
        Me.qtxtSite08.ReadOnly = True
        Me.qtxtSite08.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite08.TabIndex = 242
        Me.qtxtSite08.TabStop = False
        '
        'qtxtSite07
        '
        Me.qtxtSite07.AllowNegativeNumbers = False
        Me.qtxtSite07.AssociateLabel = Nothing
        Me.qtxtSite07.AssociateLabelAutoSize = False
        Me.qtxtSite07.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite07.AssociateLabelPadding = 0
        Me.qtxtSite07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSite07.AssociateLabelText = Nothing
        Me.qtxtSite07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite07.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite07.ChangeBackColorOnFocus = True
        Me.qtxtSite07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtSite07.Editable = False
        Me.qtxtSite07.EnforceLowerCase = False
        Me.qtxtSite07.EnforceNormalCase = False
        Me.qtxtSite07.EnforceUpperCase = False
        Me.qtxtSite07.HasAssociateLabel = False
        Me.qtxtSite07.Location = New System.Drawing.Point(332, 19)
        Me.qtxtSite07.MaxLength = 4
        Me.qtxtSite07.MoneyPrecision = 2
        Me.qtxtSite07.Name = "qtxtSite07"
        Me.qtxtSite07.ReadOnly = True
        Me.qtxtSite07.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite07.TabIndex = 241
        Me.qtxtSite07.TabStop = False
        '
        'qtxtSite06
        '
        Me.qtxtSite06.AllowNegativeNumbers = False
        Me.qtxtSite06.AssociateLabel = Nothing
        Me.qtxtSite06.AssociateLabelAutoSize = False
        Me.qtxtSite06.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite06.AssociateLabelPadding = 0
        Me.qtxtSite06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSite06.AssociateLabelText = Nothing
        Me.qtxtSite06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite06.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite06.ChangeBackColorOnFocus = True
        Me.qtxtSite06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtSite06.Editable = False
        Me.qtxtSite06.EnforceLowerCase = False
        Me.qtxtSite06.EnforceNormalCase = False
        Me.qtxtSite06.EnforceUpperCase = False
        Me.qtxtSite06.HasAssociateLabel = False
        Me.qtxtSite06.Location = New System.Drawing.Point(288, 19)
        Me.qtxtSite06.MaxLength = 4
        Me.qtxtSite06.MoneyPrecision = 2
        Me.qtxtSite06.Name = "qtxtSite06"
        Me.qtxtSite06.ReadOnly = True
        Me.qtxtSite06.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite06.TabIndex = 240
        Me.qtxtSite06.TabStop = False
        '
        'qtxtSite05
        '
        Me.qtxtSite05.AllowNegativeNumbers = False
        Me.qtxtSite05.AssociateLabel = Nothing
        Me.qtxtSite05.AssociateLabelAutoSize = False
        Me.qtxtSite05.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite05.AssociateLabelPadding = 0
        Me.qtxtSite05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSite05.AssociateLabelText = Nothing
        Me.qtxtSite05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite05.ChangeBackColorOnFocus = True
        Me.qtxtSite05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtSite05.Editable = False
        Me.qtxtSite05.EnforceLowerCase = False
        Me.qtxtSite05.EnforceNormalCase = False
        Me.qtxtSite05.EnforceUpperCase = False
        Me.qtxtSite05.HasAssociateLabel = False
        Me.qtxtSite05.Location = New System.Drawing.Point(244, 19)
        Me.qtxtSite05.MaxLength = 4
        Me.qtxtSite05.MoneyPrecision = 2
        Me.qtxtSite05.Name = "qtxtSite05"
        Me.qtxtSite05.ReadOnly = True
        Me.qtxtSite05.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite05.TabIndex = 239
        Me.qtxtSite05.TabStop = False
        '
        'qtxtSite04
        '
        Me.qtxtSite04.AllowNegativeNumbers = False
        Me.qtxtSite04.AssociateLabel = Nothing
        Me.qtxtSite04.AssociateLabelAutoSize = False
        Me.qtxtSite04.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite04.AssociateLabelPadding = 0
        Me.qtxtSite04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSite04.AssociateLabelText = Nothing
        Me.qtxtSite04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite04.ChangeBackColorOnFocus = True
        Me.qtxtSite04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtSite04.Editable = False
        Me.qtxtSite04.EnforceLowerCase = False
        Me.qtxtSite04.EnforceNormalCase = False
        Me.qtxtSite04.EnforceUpperCase = False
        Me.qtxtSite04.HasAssociateLabel = False
        Me.qtxtSite04.Location = New System.Drawing.Point(200, 19)
        Me.qtxtSite04.MaxLength = 4
        Me.qtxtSite04.MoneyPrecision = 2
        Me.qtxtSite04.Name = "qtxtSite04"
        Me.qtxtSite04.ReadOnly = True
        Me.qtxtSite04.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite04.TabIndex = 238
        Me.qtxtSite04.TabStop = False
        '
        'qtxtSite03
        '
        Me.qtxtSite03.AllowNegativeNumbers = False
        Me.qtxtSite03.AssociateLabel = Nothing
        Me.qtxtSite03.AssociateLabelAutoSize = False
        Me.qtxtSite03.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite03.AssociateLabelPadding = 0
        Me.qtxtSite03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSite03.AssociateLabelText = Nothing
        Me.qtxtSite03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite03.ChangeBackColorOnFocus = True
        Me.qtxtSite03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtSite03.Editable = False
        Me.qtxtSite03.EnforceLowerCase = False
        Me.qtxtSite03.EnforceNormalCase = False
        Me.qtxtSite03.EnforceUpperCase = False
        Me.qtxtSite03.HasAssociateLabel = False
        Me.qtxtSite03.Location = New System.Drawing.Point(156, 19)
        Me.qtxtSite03.MaxLength = 4
        Me.qtxtSite03.MoneyPrecision = 2
        Me.qtxtSite03.Name = "qtxtSite03"
        Me.qtxtSite03.ReadOnly = True
        Me.qtxtSite03.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite03.TabIndex = 237
        Me.qtxtSite03.TabStop = False
        '
        'qtxtSite02
        '
        Me.qtxtSite02.AllowNegativeNumbers = False
        Me.qtxtSite02.AssociateLabel = Nothing
        Me.qtxtSite02.AssociateLabelAutoSize = False
        Me.qtxtSite02.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite02.AssociateLabelPadding = 0
        Me.qtxtSite02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSite02.AssociateLabelText = Nothing
        Me.qtxtSite02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite02.ChangeBackColorOnFocus = True
        Me.qtxtSite02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtSite02.Editable = False
        Me.qtxtSite02.EnforceLowerCase = False
        Me.qtxtSite02.EnforceNormalCase = False
        Me.qtxtSite02.EnforceUpperCase = False
        Me.qtxtSite02.HasAssociateLabel = False
        Me.qtxtSite02.Location = New System.Drawing.Point(112, 19)
        Me.qtxtSite02.MaxLength = 4
        Me.qtxtSite02.MoneyPrecision = 2
        Me.qtxtSite02.Name = "qtxtSite02"
        Me.qtxtSite02.ReadOnly = True
        Me.qtxtSite02.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite02.TabIndex = 236
        Me.qtxtSite02.TabStop = False
        '
        'qtxtSite01
        '
        Me.qtxtSite01.AllowNegativeNumbers = False
        Me.qtxtSite01.AssociateLabel = Nothing
        Me.qtxtSite01.AssociateLabelAutoSize = False
        Me.qtxtSite01.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite01.AssociateLabelPadding = 0
        Me.qtxtSite01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSite01.AssociateLabelText = Nothing
        Me.qtxtSite01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite01.ChangeBackColorOnFocus = True
        Me.qtxtSite01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtSite01.Editable = False
        Me.qtxtSite01.EnforceLowerCase = False
        Me.qtxtSite01.EnforceNormalCase = False
        Me.qtxtSite01.EnforceUpperCase = False
        Me.qtxtSite01.HasAssociateLabel = False
        Me.qtxtSite01.Location = New System.Drawing.Point(66, 19)
        Me.qtxtSite01.MaxLength = 4
        Me.qtxtSite01.MoneyPrecision = 2
        Me.qtxtSite01.Name = "qtxtSite01"
        Me.qtxtSite01.ReadOnly = True
        Me.qtxtSite01.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite01.TabIndex = 234
        Me.qtxtSite01.TabStop = False
        '
        'qcboCat4
        '
        Me.qcboCat4.AssociateLabel = Nothing
        Me.qcboCat4.AssociateLabelAutoSize = False
        Me.qcboCat4.AssociateLabelHighlightOnFocus = False
        Me.qcboCat4.AssociateLabelPadding = 0
        Me.qcboCat4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboCat4.AssociateLabelText = Nothing
        Me.qcboCat4.BackColor = System.Drawing.Color.White
        Me.qcboCat4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboCat4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboCat4.Editable = True
        Me.qcboCat4.FormattingEnabled = True
        Me.qcboCat4.GrowOnGotFocus = False
        Me.qcboCat4.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboCat4.HasAssociateLabel = False
        Me.qcboCat4.IsMasterFile = False
        Me.qcboCat4.Items.AddRange(New Object() {"1 - Report only", "2 - Update and report"})
        Me.qcboCat4.Location = New System.Drawing.Point(65, 167)
        Me.qcboCat4.Name = "qcboCat4"
        Me.qcboCat4.Size = New System.Drawing.Size(230, 21)
        Me.qcboCat4.TabIndex = 8
        '
        'qcboCat5
        '
        Me.qcboCat5.AssociateLabel = Nothing
        Me.qcboCat5.AssociateLabelAutoSize = False
        Me.qcboCat5.AssociateLabelHighlightOnFocus = False
        Me.qcboCat5.AssociateLabelPadding = 0
        Me.qcboCat5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboCat5.AssociateLabelText = Nothing
        Me.qcboCat5.BackColor = System.Drawing.Color.White
        Me.qcboCat5.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboCat5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboCat5.Editable = True
        Me.qcboCat5.FormattingEnabled = True
        Me.qcboCat5.GrowOnGotFocus = False
        Me.qcboCat5.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboCat5.HasAssociateLabel = False
        Me.qcboCat5.IsMasterFile = False
        Me.qcboCat5.Items.AddRange(New Object() {"1 - Report only", "2 - Update and report"})
        Me.qcboCat5.Location = New System.Drawing.Point(65, 206)
        Me.qcboCat5.Name = "qcboCat5"
        Me.qcboCat5.Size = New System.Drawing.Size(230, 21)
        Me.qcboCat5.TabIndex = 10
        '
        'qcboCat1
        '
        Me.qcboCat1.AssociateLabel = Nothing
        Me.qcboCat1.AssociateLabelAutoSize = False
        Me.qcboCat1.AssociateLabelHighlightOnFocus = False
        Me.qcboCat1.AssociateLabelPadding = 0
        Me.qcboCat1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboCat1.AssociateLabelText = Nothing
        Me.qcboCat1.BackColor = System.Drawing.Color.White
        Me.qcboCat1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboCat1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboCat1.Editable = True
        Me.qcboCat1.FormattingEnabled = True
        Me.qcboCat1.GrowOnGotFocus = False
        Me.qcboCat1.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboCat1.HasAssociateLabel = False
        Me.qcboCat1.IsMasterFile = False
        Me.qcboCat1.Items.AddRange(New Object() {"1 - Report only", "2 - Update and report"})
        Me.qcboCat1.Location = New System.Drawing.Point(65, 50)
        Me.qcboCat1.Name = "qcboCat1"
        Me.qcboCat1.Size = New System.Drawing.Size(230, 21)
        Me.qcboCat1.TabIndex = 2
        '
        'lblReptName
        '
        Me.lblReptName.AutoSize = True
        Me.lblReptName.Location = New System.Drawing.Point(254, 22)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(68, 13)
        Me.lblReptName.TabIndex = 62
        Me.lblReptName.Text = "Report Title :"
        '
        'qcboCat2
        '
        Me.qcboCat2.AssociateLabel = Nothing
        Me.qcboCat2.AssociateLabelAutoSize = False
        Me.qcboCat2.AssociateLabelHighlightOnFocus = False
        Me.qcboCat2.AssociateLabelPadding = 0
        Me.qcboCat2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboCat2.AssociateLabelText = Nothing
        Me.qcboCat2.BackColor = System.Drawing.Color.White
        Me.qcboCat2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboCat2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboCat2.Editable = True
        Me.qcboCat2.FormattingEnabled = True
        Me.qcboCat2.GrowOnGotFocus = False
        Me.qcboCat2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboCat2.HasAssociateLabel = False
        Me.qcboCat2.IsMasterFile = False
        Me.qcboCat2.Items.AddRange(New Object() {"1 - Report only", "2 - Update and report"})
        Me.qcboCat2.Location = New System.Drawing.Point(65, 89)
        Me.qcboCat2.Name = "qcboCat2"
        Me.qcboCat2.Size = New System.Drawing.Size(230, 21)
        Me.qcboCat2.TabIndex = 4
        '
        'lblCat5
        '
        Me.lblCat5.AutoSize = True
        Me.lblCat5.Location = New System.Drawing.Point(9, 210)
        Me.lblCat5.Name = "lblCat5"
        Me.lblCat5.Size = New System.Drawing.Size(55, 13)
        Me.lblCat5.TabIndex = 269
        Me.lblCat5.Text = "Category :"
        '
        'lblCat4
        '
        Me.lblCat4.AutoSize = True
        Me.lblCat4.Location = New System.Drawing.Point(9, 171)
        Me.lblCat4.Name = "lblCat4"
        Me.lblCat4.Size = New System.Drawing.Size(55, 13)
        Me.lblCat4.TabIndex = 268
        Me.lblCat4.Text = "Category :"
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
        Me.qtxtReportName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtReportName.Editable = True
        Me.qtxtReportName.EnforceLowerCase = False
        Me.qtxtReportName.EnforceNormalCase = False
        Me.qtxtReportName.EnforceUpperCase = False
        Me.qtxtReportName.HasAssociateLabel = False
        Me.qtxtReportName.Location = New System.Drawing.Point(338, 18)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = 2
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReportName.TabIndex = 1
        '
        'grpDispos
        '
        Me.grpDispos.Controls.Add(Me.qbtnDispSel)
        Me.grpDispos.Controls.Add(Me.qtxtDisp10)
        Me.grpDispos.Controls.Add(Me.qtxtDisp09)
        Me.grpDispos.Controls.Add(Me.qtxtDisp08)
        Me.grpDispos.Controls.Add(Me.qtxtDisp07)
        Me.grpDispos.Controls.Add(Me.qtxtDisp06)
        Me.grpDispos.Controls.Add(Me.qtxtDisp05)
        Me.grpDispos.Controls.Add(Me.qtxtDisp04)
        Me.grpDispos.Controls.Add(Me.qtxtDisp03)
        Me.grpDispos.Controls.Add(Me.qtxtDisp02)
        Me.grpDispos.Controls.Add(Me.qtxtDisp01)
        Me.grpDispos.Location = New System.Drawing.Point(184, 291)
        Me.grpDispos.Name = "grpDispos"
        Me.grpDispos.Size = New System.Drawing.Size(513, 52)
        Me.grpDispos.TabIndex = 235
        Me.grpDispos.TabStop = False
        Me.grpDispos.Text = "Disposition Reasons"
        '
        'qbtnDispSel
        '
        Me.qbtnDispSel.DisabledImage = Nothing
        Me.qbtnDispSel.DisabledImageFileName = Nothing
        Me.qbtnDispSel.EnabledImage = Nothing
        Me.qbtnDispSel.EnabledImageFileName = Nothing
        Me.qbtnDispSel.HighlightColor = System.Drawing.Color.Blue
        Me.qbtnDispSel.HighlightOnMouseHover = True
        Me.qbtnDispSel.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.qbtnDispSel.HighlightRectOffset = 5
        Me.qbtnDispSel.HighlightWidth = 1.0!
        Me.qbtnDispSel.Location = New System.Drawing.Point(6, 19)
        Me.qbtnDispSel.Name = "qbtnDispSel"
        Me.qbtnDispSel.Size = New System.Drawing.Size(54, 21)
        Me.qbtnDispSel.TabIndex = 13
        Me.qbtnDispSel.Text = "Select"
        Me.qbtnDispSel.UseVisualStyleBackColor = True
        '
        'qtxtDisp10
        '
        Me.qtxtDisp10.AllowNegativeNumbers = False
        Me.qtxtDisp10.AssociateLabel = Nothing
        Me.qtxtDisp10.AssociateLabelAutoSize = False
        Me.qtxtDisp10.AssociateLabelHighlightOnFocus = False
        Me.qtxtDisp10.AssociateLabelPadding = 0
        Me.qtxtDisp10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtDisp10.AssociateLabelText = Nothing
        Me.qtxtDisp10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDisp10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDisp10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDisp10.ChangeBackColorOnFocus = True
        Me.qtxtDisp10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtDisp10.Editable = False
        Me.qtxtDisp10.EnforceLowerCase = False
        Me.qtxtDisp10.EnforceNormalCase = False
        Me.qtxtDisp10.EnforceUpperCase = False
        Me.qtxtDisp10.HasAssociateLabel = False
        Me.qtxtDisp10.Location = New System.Drawing.Point(464, 20)
        Me.qtxtDisp10.MaxLength = 4
        Me.qtxtDisp10.MoneyPrecision = 2
        Me.qtxtDisp10.Name = "qtxtDisp10"
        Me.qtxtDisp10.ReadOnly = True
        Me.qtxtDisp10.Size = New System.Drawing.Size(36, 20)
        Me.qtxtDisp10.TabIndex = 244
        Me.qtxtDisp10.TabStop = False
        '
        'qtxtDisp09
        '
        Me.qtxtDisp09.AllowNegativeNumbers = False
        Me.qtxtDisp09.AssociateLabel = Nothing
        Me.qtxtDisp09.AssociateLabelAutoSize = False
        Me.qtxtDisp09.AssociateLabelHighlightOnFocus = False
        Me.qtxtDisp09.AssociateLabelPadding = 0
        Me.qtxtDisp09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtDisp09.AssociateLabelText = Nothing
        Me.qtxtDisp09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDisp09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDisp09.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDisp09.ChangeBackColorOnFocus = True
        Me.qtxtDisp09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtDisp09.Editable = False
        Me.qtxtDisp09.EnforceLowerCase = False
        Me.qtxtDisp09.EnforceNormalCase = False
        Me.qtxtDisp09.EnforceUpperCase = False
        Me.qtxtDisp09.HasAssociateLabel = False
        Me.qtxtDisp09.Location = New System.Drawing.Point(420, 20)
        Me.qtxtDisp09.MaxLength = 4
        Me.qtxtDisp09.MoneyPrecision = 2
        Me.qtxtDisp09.Name = "qtxtDisp09"
        Me.qtxtDisp09.ReadOnly = True
        Me.qtxtDisp09.Size = New System.Drawing.Size(36, 20)
        Me.qtxtDisp09.TabIndex = 243
        Me.qtxtDisp09.TabStop = False
        '
        'qtxtDisp08
        '
        Me.qtxtDisp08.AllowNegativeNumbers = False
        Me.qtxtDisp08.AssociateLabel = Nothing
        Me.qtxtDisp08.AssociateLabelAutoSize = False
        Me.qtxtDisp08.AssociateLabelHighlightOnFocus = False
        Me.qtxtDisp08.AssociateLabelPadding = 0
        Me.qtxtDisp08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtDisp08.AssociateLabelText = Nothing
        Me.qtxtDisp08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDisp08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDisp08.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDisp08.ChangeBackColorOnFocus = True
        Me.qtxtDisp08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtDisp08.Editable = False
        Me.qtxtDisp08.EnforceLowerCase = False
        Me.qtxtDisp08.EnforceNormalCase = False
        Me.qtxtDisp08.EnforceUpperCase = False
        Me.qtxtDisp08.HasAssociateLabel = False
        Me.qtxtDisp08.Location = New System.Drawing.Point(376, 20)
        Me.qtxtDisp08.MaxLength = 4
        Me.qtxtDisp08.MoneyPrecision = 2
        Me.qtxtDisp08.Name = "qtxtDisp08"
        Me.qtxtDisp08.ReadOnly = True
        Me.qtxtDisp08.Size = New System.Drawing.Size(36, 20)
        Me.qtxtDisp08.TabIndex = 242
        Me.qtxtDisp08.TabStop = False
        '
        'qtxtDisp07
        '
        Me.qtxtDisp07.AllowNegativeNumbers = False
        Me.qtxtDisp07.AssociateLabel = Nothing
        Me.qtxtDisp07.AssociateLabelAutoSize = False
        Me.qtxtDisp07.AssociateLabelHighlightOnFocus = False
        Me.qtxtDisp07.AssociateLabelPadding = 0
        Me.qtxtDisp07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtDisp07.AssociateLabelText = Nothing
        Me.qtxtDisp07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDisp07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDisp07.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDisp07.ChangeBackColorOnFocus = True
        Me.qtxtDisp07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtDisp07.Editable = False
        Me.qtxtDisp07.EnforceLowerCase = False
        Me.qtxtDisp07.EnforceNormalCase = False
        Me.qtxtDisp07.EnforceUpperCase = False
        Me.qtxtDisp07.HasAssociateLabel = False
        Me.qtxtDisp07.Location = New System.Drawing.Point(332, 20)
        Me.qtxtDisp07.MaxLength = 4
        Me.qtxtDisp07.MoneyPrecision = 2
        Me.qtxtDisp07.Name = "qtxtDisp07"
        Me.qtxtDisp07.ReadOnly = True
        Me.qtxtDisp07.Size = New System.Drawing.Size(36, 20)
        Me.qtxtDisp07.TabIndex = 241
        Me.qtxtDisp07.TabStop = False
        '
        'qtxtDisp06
        '
        Me.qtxtDisp06.AllowNegativeNumbers = False
        Me.qtxtDisp06.AssociateLabel = Nothing
        Me.qtxtDisp06.AssociateLabelAutoSize = False
        Me.qtxtDisp06.AssociateLabelHighlightOnFocus = False
        Me.qtxtDisp06.AssociateLabelPadding = 0
        Me.qtxtDisp06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtDisp06.AssociateLabelText = Nothing
        Me.qtxtDisp06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDisp06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDisp06.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDisp06.ChangeBackColorOnFocus = True
        Me.qtxtDisp06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtDisp06.Editable = False
        Me.qtxtDisp06.EnforceLowerCase = False
        Me.qtxtDisp06.EnforceNormalCase = False
        Me.qtxtDisp06.EnforceUpperCase = False
        Me.qtxtDisp06.HasAssociateLabel = False
        Me.qtxtDisp06.Location = New System.Drawing.Point(288, 20)
        Me.qtxtDisp06.MaxLength = 4
        Me.qtxtDisp06.MoneyPrecision = 2
        Me.qtxtDisp06.Name = "qtxtDisp06"
        Me.qtxtDisp06.ReadOnly = True
        Me.qtxtDisp06.Size = New System.Drawing.Size(36, 20)
        Me.qtxtDisp06.TabIndex = 240
        Me.qtxtDisp06.TabStop = False
        '
        'qtxtDisp05
        '
        Me.qtxtDisp05.AllowNegativeNumbers = False
        Me.qtxtDisp05.AssociateLabel = Nothing
        Me.qtxtDisp05.AssociateLabelAutoSize = False
        Me.qtxtDisp05.AssociateLabelHighlightOnFocus = False
        Me.qtxtDisp05.AssociateLabelPadding = 0
        Me.qtxtDisp05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtDisp05.AssociateLabelText = Nothing
        Me.qtxtDisp05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDisp05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDisp05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDisp05.ChangeBackColorOnFocus = True
        Me.qtxtDisp05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtDisp05.Editable = False
        Me.qtxtDisp05.EnforceLowerCase = False
        Me.qtxtDisp05.EnforceNormalCase = False
        Me.qtxtDisp05.EnforceUpperCase = False
        Me.qtxtDisp05.HasAssociateLabel = False
        Me.qtxtDisp05.Location = New System.Drawing.Point(244, 20)
        Me.qtxtDisp05.MaxLength = 4
        Me.qtxtDisp05.MoneyPrecision = 2
        Me.qtxtDisp05.Name = "qtxtDisp05"
        Me.qtxtDisp05.ReadOnly = True
        Me.qtxtDisp05.Size = New System.Drawing.Size(36, 20)
        Me.qtxtDisp05.TabIndex = 239
        Me.qtxtDisp05.TabStop = False
        '
        'qtxtDisp04
        '
        Me.qtxtDisp04.AllowNegativeNumbers = False
        Me.qtxtDisp04.AssociateLabel = Nothing
        Me.qtxtDisp04.AssociateLabelAutoSize = False
        Me.qtxtDisp04.AssociateLabelHighlightOnFocus = False
        Me.qtxtDisp04.AssociateLabelPadding = 0
        Me.qtxtDisp04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtDisp04.AssociateLabelText = Nothing
        Me.qtxtDisp04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDisp04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDisp04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDisp04.ChangeBackColorOnFocus = True
        Me.qtxtDisp04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtDisp04.Editable = False
        Me.qtxtDisp04.EnforceLowerCase = False
        Me.qtxtDisp04.EnforceNormalCase = False
        Me.qtxtDisp04.EnforceUpperCase = False
        Me.qtxtDisp04.HasAssociateLabel = False
        Me.qtxtDisp04.Location = New System.Drawing.Point(200, 20)
        Me.qtxtDisp04.MaxLength = 4
        Me.qtxtDisp04.MoneyPrecision = 2
        Me.qtxtDisp04.Name = "qtxtDisp04"
        Me.qtxtDisp04.ReadOnly = True
        Me.qtxtDisp04.Size = New System.Drawing.Size(36, 20)
        Me.qtxtDisp04.TabIndex = 238
        Me.qtxtDisp04.TabStop = False
        '
        'qtxtDisp03
        '
        Me.qtxtDisp03.AllowNegativeNumbers = False
        Me.qtxtDisp03.AssociateLabel = Nothing
        Me.qtxtDisp03.AssociateLabelAutoSize = False
        Me.qtxtDisp03.AssociateLabelHighlightOnFocus = False
        Me.qtxtDisp03.AssociateLabelPadding = 0
        Me.qtxtDisp03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtDisp03.AssociateLabelText = Nothing
        Me.qtxtDisp03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDisp03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDisp03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDisp03.ChangeBackColorOnFocus = True
        Me.qtxtDisp03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtDisp03.Editable = False
        Me.qtxtDisp03.EnforceLowerCase = False
        Me.qtxtDisp03.EnforceNormalCase = False
        Me.qtxtDisp03.EnforceUpperCase = False
        Me.qtxtDisp03.HasAssociateLabel = False
        Me.qtxtDisp03.Location = New System.Drawing.Point(156, 20)
        Me.qtxtDisp03.MaxLength = 4
        Me.qtxtDisp03.MoneyPrecision = 2
        Me.qtxtDisp03.Name = "qtxtDisp03"
        Me.qtxtDisp03.ReadOnly = True
        Me.qtxtDisp03.Size = New System.Drawing.Size(36, 20)
        Me.qtxtDisp03.TabIndex = 237
        Me.qtxtDisp03.TabStop = False
        '
        'qtxtDisp02
        '
        Me.qtxtDisp02.AllowNegativeNumbers = False
        Me.qtxtDisp02.AssociateLabel = Nothing
        Me.qtxtDisp02.AssociateLabelAutoSize = False
        Me.qtxtDisp02.AssociateLabelHighlightOnFocus = False
        Me.qtxtDisp02.AssociateLabelPadding = 0
        Me.qtxtDisp02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtDisp02.AssociateLabelText = Nothing
        Me.qtxtDisp02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDisp02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDisp02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDisp02.ChangeBackColorOnFocus = True
        Me.qtxtDisp02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtDisp02.Editable = False
        Me.qtxtDisp02.EnforceLowerCase = False
        Me.qtxtDisp02.EnforceNormalCase = False
        Me.qtxtDisp02.EnforceUpperCase = False
        Me.qtxtDisp02.HasAssociateLabel = False
        Me.qtxtDisp02.Location = New System.Drawing.Point(112, 20)
        Me.qtxtDisp02.MaxLength = 4
        Me.qtxtDisp02.MoneyPrecision = 2
        Me.qtxtDisp02.Name = "qtxtDisp02"
        Me.qtxtDisp02.ReadOnly = True
        Me.qtxtDisp02.Size = New System.Drawing.Size(36, 20)
        Me.qtxtDisp02.TabIndex = 236
        Me.qtxtDisp02.TabStop = False
        '
        'qtxtDisp01
        '
        Me.qtxtDisp01.AllowNegativeNumbers = False
        Me.qtxtDisp01.AssociateLabel = Nothing
        Me.qtxtDisp01.AssociateLabelAutoSize = False
        Me.qtxtDisp01.AssociateLabelHighlightOnFocus = False
        Me.qtxtDisp01.AssociateLabelPadding = 0
        Me.qtxtDisp01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtDisp01.AssociateLabelText = Nothing
        Me.qtxtDisp01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDisp01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDisp01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDisp01.ChangeBackColorOnFocus = True
        Me.qtxtDisp01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtDisp01.Editable = False
        Me.qtxtDisp01.EnforceLowerCase = False
        Me.qtxtDisp01.EnforceNormalCase = False
        Me.qtxtDisp01.EnforceUpperCase = False
        Me.qtxtDisp01.HasAssociateLabel = False
        Me.qtxtDisp01.Location = New System.Drawing.Point(66, 20)
        Me.qtxtDisp01.MaxLength = 4
        Me.qtxtDisp01.MoneyPrecision = 2
        Me.qtxtDisp01.Name = "qtxtDisp01"
        Me.qtxtDisp01.ReadOnly = True
        Me.qtxtDisp01.Size = New System.Drawing.Size(36, 20)
        Me.qtxtDisp01.TabIndex = 234
        Me.qtxtDisp01.TabStop = False
        '
        'qcboCat3
        '
        Me.qcboCat3.AssociateLabel = Nothing
        Me.qcboCat3.AssociateLabelAutoSize = False
        Me.qcboCat3.AssociateLabelHighlightOnFocus = False
        Me.qcboCat3.AssociateLabelPadding = 0
        Me.qcboCat3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboCat3.AssociateLabelText = Nothing
        Me.qcboCat3.BackColor = System.Drawing.Color.White
        Me.qcboCat3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboCat3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboCat3.Editable = True
        Me.qcboCat3.FormattingEnabled = True
        Me.qcboCat3.GrowOnGotFocus = False
        Me.qcboCat3.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboCat3.HasAssociateLabel = False
        Me.qcboCat3.IsMasterFile = False
        Me.qcboCat3.Items.AddRange(New Object() {"1 - Report only", "2 - Update and report"})
        Me.qcboCat3.Location = New System.Drawing.Point(65, 128)
        Me.qcboCat3.Name = "qcboCat3"
        Me.qcboCat3.Size = New System.Drawing.Size(230, 21)
        Me.qcboCat3.TabIndex = 6
        '
        'lblCat1
        '
        Me.lblCat1.AutoSize = True
        Me.lblCat1.Location = New System.Drawing.Point(9, 54)
        Me.lblCat1.Name = "lblCat1"
        Me.lblCat1.Size = New System.Drawing.Size(55, 13)
        Me.lblCat1.TabIndex = 265
        Me.lblCat1.Text = "Category :"
        '
        'grpInvSets
        '
        Me.grpInvSets.Controls.Add(Me.qbtnInvSel)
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
        Me.grpInvSets.Location = New System.Drawing.Point(184, 343)
        Me.grpInvSets.Name = "grpInvSets"
        Me.grpInvSets.Size = New System.Drawing.Size(513, 52)
        Me.grpInvSets.TabIndex = 234
        Me.grpInvSets.TabStop = False
        Me.grpInvSets.Text = "Inventory Sets"
        '
        'qbtnInvSel
        '
        Me.qbtnInvSel.DisabledImage = Nothing
        Me.qbtnInvSel.DisabledImageFileName = Nothing
        Me.qbtnInvSel.EnabledImage = Nothing
        Me.qbtnInvSel.EnabledImageFileName = Nothing
        Me.qbtnInvSel.HighlightColor = System.Drawing.Color.Blue
        Me.qbtnInvSel.HighlightOnMouseHover = True
        Me.qbtnInvSel.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.qbtnInvSel.HighlightRectOffset = 5
        Me.qbtnInvSel.HighlightWidth = 1.0!
        Me.qbtnInvSel.Location = New System.Drawing.Point(6, 19)
        Me.qbtnInvSel.Name = "qbtnInvSel"
        Me.qbtnInvSel.Size = New System.Drawing.Size(54, 21)
        Me.qbtnInvSel.TabIndex = 14
        Me.qbtnInvSel.Text = "Select"
        Me.qbtnInvSel.UseVisualStyleBackColor = True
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
        Me.qtxtSet10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtSet10.Editable = False
        Me.qtxtSet10.EnforceLowerCase = False
        Me.qtxtSet10.EnforceNormalCase = False
        Me.qtxtSet10.EnforceUpperCase = False
        Me.qtxtSet10.HasAssociateLabel = False
        Me.qtxtSet10.Location = New System.Drawing.Point(464, 20)
        Me.qtxtSet10.MaxLength = 4
        Me.qtxtSet10.MoneyPrecision = 2
        Me.qtxtSet10.Name = "qtxtSet10"
        Me.qtxtSet10.ReadOnly = True
        Me.qtxtSet10.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSet10.TabIndex = 244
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
        Me.qtxtSet09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtSet09.Editable = False
        Me.qtxtSet09.EnforceLowerCase = False
        Me.qtxtSet09.EnforceNormalCase = False
        Me.qtxtSet09.EnforceUpperCase = False
        Me.qtxtSet09.HasAssociateLabel = False
        Me.qtxtSet09.Location = New System.Drawing.Point(420, 20)
        Me.qtxtSet09.MaxLength = 4
        Me.qtxtSet09.MoneyPrecision = 2
        Me.qtxtSet09.Name = "qtxtSet09"
        Me.qtxtSet09.ReadOnly = True
        Me.qtxtSet09.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSet09.TabIndex = 243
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
        Me.qtxtSet08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtSet08.Editable = False
        Me.qtxtSet08.EnforceLowerCase = False
        Me.qtxtSet08.EnforceNormalCase = False
        Me.qtxtSet08.EnforceUpperCase = False
        Me.qtxtSet08.HasAssociateLabel = False
        Me.qtxtSet08.Location = New System.Drawing.Point(376, 20)
        Me.qtxtSet08.MaxLength = 4
        Me.qtxtSet08.MoneyPrecision = 2
        Me.qtxtSet08.Name = "qtxtSet08"
        Me.qtxtSet08.ReadOnly = True
        Me.qtxtSet08.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSet08.TabIndex = 242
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
        Me.qtxtSet07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtSet07.Editable = False
        Me.qtxtSet07.EnforceLowerCase = False
        Me.qtxtSet07.EnforceNormalCase = False
        Me.qtxtSet07.EnforceUpperCase = False
        Me.qtxtSet07.HasAssociateLabel = False
        Me.qtxtSet07.Location = New System.Drawing.Point(332, 20)
        Me.qtxtSet07.MaxLength = 4
        Me.qtxtSet07.MoneyPrecision = 2
        Me.qtxtSet07.Name = "qtxtSet07"
        Me.qtxtSet07.ReadOnly = True
        Me.qtxtSet07.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSet07.TabIndex = 241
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
        Me.qtxtSet06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtSet06.Editable = False
        Me.qtxtSet06.EnforceLowerCase = False
        Me.qtxtSet06.EnforceNormalCase = False
        Me.qtxtSet06.EnforceUpperCase = False
        Me.qtxtSet06.HasAssociateLabel = False
        Me.qtxtSet06.Location = New System.Drawing.Point(288, 20)
        Me.qtxtSet06.MaxLength = 4
        Me.qtxtSet06.MoneyPrecision = 2
        Me.qtxtSet06.Name = "qtxtSet06"
        Me.qtxtSet06.ReadOnly = True
        Me.qtxtSet06.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSet06.TabIndex = 240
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
        Me.qtxtSet05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtSet05.Editable = False
        Me.qtxtSet05.EnforceLowerCase = False
        Me.qtxtSet05.EnforceNormalCase = False
        Me.qtxtSet05.EnforceUpperCase = False
        Me.qtxtSet05.HasAssociateLabel = False
        Me.qtxtSet05.Location = New System.Drawing.Point(244, 20)
        Me.qtxtSet05.MaxLength = 4
        Me.qtxtSet05.MoneyPrecision = 2
        Me.qtxtSet05.Name = "qtxtSet05"
        Me.qtxtSet05.ReadOnly = True
        Me.qtxtSet05.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSet05.TabIndex = 239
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
        Me.qtxtSet04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtSet04.Editable = False
        Me.qtxtSet04.EnforceLowerCase = False
        Me.qtxtSet04.EnforceNormalCase = False
        Me.qtxtSet04.EnforceUpperCase = False
        Me.qtxtSet04.HasAssociateLabel = False
        Me.qtxtSet04.Location = New System.Drawing.Point(200, 20)
        Me.qtxtSet04.MaxLength = 4
        Me.qtxtSet04.MoneyPrecision = 2
        Me.qtxtSet04.Name = "qtxtSet04"
        Me.qtxtSet04.ReadOnly = True
        Me.qtxtSet04.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSet04.TabIndex = 238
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
        Me.qtxtSet03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtSet03.Editable = False
        Me.qtxtSet03.EnforceLowerCase = False
        Me.qtxtSet03.EnforceNormalCase = False
        Me.qtxtSet03.EnforceUpperCase = False
        Me.qtxtSet03.HasAssociateLabel = False
        Me.qtxtSet03.Location = New System.Drawing.Point(156, 20)
        Me.qtxtSet03.MaxLength = 4
        Me.qtxtSet03.MoneyPrecision = 2
        Me.qtxtSet03.Name = "qtxtSet03"
        Me.qtxtSet03.ReadOnly = True
        Me.qtxtSet03.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSet03.TabIndex = 237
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
        Me.qtxtSet02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtSet02.Editable = False
        Me.qtxtSet02.EnforceLowerCase = False
        Me.qtxtSet02.EnforceNormalCase = False
        Me.qtxtSet02.EnforceUpperCase = False
        Me.qtxtSet02.HasAssociateLabel = False
        Me.qtxtSet02.Location = New System.Drawing.Point(112, 20)
        Me.qtxtSet02.MaxLength = 4
        Me.qtxtSet02.MoneyPrecision = 2
        Me.qtxtSet02.Name = "qtxtSet02"
        Me.qtxtSet02.ReadOnly = True
        Me.qtxtSet02.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSet02.TabIndex = 236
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
        Me.qtxtSet01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.SingleLine
        Me.qtxtSet01.Editable = False
        Me.qtxtSet01.EnforceLowerCase = False
        Me.qtxtSet01.EnforceNormalCase = False
        Me.qtxtSet01.EnforceUpperCase = False
        Me.qtxtSet01.HasAssociateLabel = False
        Me.qtxtSet01.Location = New System.Drawing.Point(66, 20)
        Me.qtxtSet01.MaxLength = 4
        Me.qtxtSet01.MoneyPrecision = 2
        Me.qtxtSet01.Name = "qtxtSet01"
        Me.qtxtSet01.ReadOnly = True
        Me.qtxtSet01.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSet01.TabIndex = 234
        Me.qtxtSet01.TabStop = False
        '
        'lblFromDate
        '
        Me.lblFromDate.Location = New System.Drawing.Point(87, 407)
        Me.lblFromDate.Name = "lblFromDate"
        Me.lblFromDate.Size = New System.Drawing.Size(89, 20)
        Me.lblFromDate.TabIndex = 106
        Me.lblFromDate.Text = "Inventory Date :"
        Me.lblFromDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCat2
        '
        Me.lblCat2.AutoSize = True
        Me.lblCat2.Location = New System.Drawing.Point(9, 93)
        Me.lblCat2.Name = "lblCat2"
        Me.lblCat2.Size = New System.Drawing.Size(55, 13)
        Me.lblCat2.TabIndex = 266
        Me.lblCat2.Text = "Category :"
        '
        'lblChangeDate
        '
        Me.lblChangeDate.Location = New System.Drawing.Point(326, 407)
        Me.lblChangeDate.Name = "lblChangeDate"
        Me.lblChangeDate.Size = New System.Drawing.Size(89, 20)
        Me.lblChangeDate.TabIndex = 108
        Me.lblChangeDate.Text = "Change Date :"
        Me.lblChangeDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCat3
        '
        Me.lblCat3.AutoSize = True
        Me.lblCat3.Location = New System.Drawing.Point(9, 132)
        Me.lblCat3.Name = "lblCat3"
        Me.lblCat3.Size = New System.Drawing.Size(55, 13)
        Me.lblCat3.TabIndex = 267
        Me.lblCat3.Text = "Category :"
        '
        'qdatInvDate
        '
        Me.qdatInvDate.AssociateLabel = Nothing
        Me.qdatInvDate.AssociateLabelAutoSize = False
        Me.qdatInvDate.AssociateLabelHighlightOnFocus = False
        Me.qdatInvDate.AssociateLabelPadding = 0
        Me.qdatInvDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdatInvDate.AssociateLabelText = Nothing
        Me.qdatInvDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatInvDate.CustomFormat = "MM/dd/yyyy"
        Me.qdatInvDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.None
        Me.qdatInvDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MM_dd_yyyy
        Me.qdatInvDate.Editable = True
        Me.qdatInvDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatInvDate.HasAssociateLabel = False
        Me.qdatInvDate.Location = New System.Drawing.Point(192, 407)
        Me.qdatInvDate.Name = "qdatInvDate"
        Me.qdatInvDate.ShowCheckBox = True
        Me.qdatInvDate.Size = New System.Drawing.Size(107, 20)
        Me.qdatInvDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Standard
        Me.qdatInvDate.TabIndex = 15
        Me.qdatInvDate.TabStop = False
        Me.qdatInvDate.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'qdatChangeDate
        '
        Me.qdatChangeDate.AssociateLabel = Nothing
        Me.qdatChangeDate.AssociateLabelAutoSize = False
        Me.qdatChangeDate.AssociateLabelHighlightOnFocus = False
        Me.qdatChangeDate.AssociateLabelPadding = 0
        Me.qdatChangeDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdatChangeDate.AssociateLabelText = Nothing
        Me.qdatChangeDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatChangeDate.CustomFormat = "MM/dd/yyyy"
        Me.qdatChangeDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.None
        Me.qdatChangeDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MM_dd_yyyy
        Me.qdatChangeDate.Editable = True
        Me.qdatChangeDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatChangeDate.HasAssociateLabel = False
        Me.qdatChangeDate.Location = New System.Drawing.Point(431, 407)
        Me.qdatChangeDate.Name = "qdatChangeDate"
        Me.qdatChangeDate.ShowCheckBox = True
        Me.qdatChangeDate.Size = New System.Drawing.Size(107, 20)
        Me.qdatChangeDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Standard
        Me.qdatChangeDate.TabIndex = 16
        Me.qdatChangeDate.TabStop = False
        Me.qdatChangeDate.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'qdatDispDate
        '
        Me.qdatDispDate.AssociateLabel = Nothing
        Me.qdatDispDate.AssociateLabelAutoSize = False
        Me.qdatDispDate.AssociateLabelHighlightOnFocus = False
        Me.qdatDispDate.AssociateLabelPadding = 0
        Me.qdatDispDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdatDispDate.AssociateLabelText = Nothing
        Me.qdatDispDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatDispDate.CustomFormat = "MM/dd/yyyy"
        Me.qdatDispDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.None
        Me.qdatDispDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MM_dd_yyyy
        Me.qdatDispDate.Editable = True
        Me.qdatDispDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatDispDate.HasAssociateLabel = False
        Me.qdatDispDate.Location = New System.Drawing.Point(687, 407)
        Me.qdatDispDate.Name = "qdatDispDate"
        Me.qdatDispDate.ShowCheckBox = True
        Me.qdatDispDate.Size = New System.Drawing.Size(107, 20)
        Me.qdatDispDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Standard
        Me.qdatDispDate.TabIndex = 17
        Me.qdatDispDate.TabStop = False
        Me.qdatDispDate.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'lblDispDate
        '
        Me.lblDispDate.Location = New System.Drawing.Point(575, 407)
        Me.lblDispDate.Name = "lblDispDate"
        Me.lblDispDate.Size = New System.Drawing.Size(96, 20)
        Me.lblDispDate.TabIndex = 110
        Me.lblDispDate.Text = "Disposition Date :"
        Me.lblDispDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ucFAI730
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucFAI730"
        Me.Size = New System.Drawing.Size(914, 455)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.grpType5.ResumeLayout(False)
        Me.grpType5.PerformLayout()
        Me.grpType1.ResumeLayout(False)
        Me.grpType1.PerformLayout()
        Me.grpType4.ResumeLayout(False)
        Me.grpType4.PerformLayout()
        Me.grpType3.ResumeLayout(False)
        Me.grpType3.PerformLayout()
        Me.grpType2.ResumeLayout(False)
        Me.grpType2.PerformLayout()
        Me.grpSite.ResumeLayout(False)
        Me.grpSite.PerformLayout()
        Me.grpDispos.ResumeLayout(False)
        Me.grpDispos.PerformLayout()
        Me.grpInvSets.ResumeLayout(False)
        Me.grpInvSets.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

#End Region


End Class
