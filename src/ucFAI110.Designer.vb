Partial Class ucFAI110
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpGroupBox = New System.Windows.Forms.GroupBox()
        Me.qcboInvSet = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblInvSet = New System.Windows.Forms.Label()
        Me.qdatInvDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker()
        Me.lblInvDate = New System.Windows.Forms.Label()
        Me.qtxtCostRangeTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCostRangeFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblDash = New System.Windows.Forms.Label()
        Me.lblCostRange = New System.Windows.Forms.Label()
        Me.qcboBCStatus = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblBCStatus = New System.Windows.Forms.Label()
        Me.qcboUpdMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblUpdMode = New System.Windows.Forms.Label()
        Me.grpRoom = New System.Windows.Forms.GroupBox()
        Me.qbtnRoomSel = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.qtxtRoom10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRoom09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRoom08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRoom07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRoom06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRoom05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRoom04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRoom03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRoom02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRoom01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtState = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFederal = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLocal = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblFederal = New System.Windows.Forms.Label()
        Me.lblState = New System.Windows.Forms.Label()
        Me.lblLocal = New System.Windows.Forms.Label()
        Me.grpBuilding = New System.Windows.Forms.GroupBox()
        Me.qbtnBldgSel = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.qtxtBldg10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBldg09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBldg08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBldg07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBldg06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBldg05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBldg04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBldg03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBldg02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBldg01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.grpType5 = New System.Windows.Forms.GroupBox()
        Me.lblType5 = New System.Windows.Forms.Label()
        Me.qbtnTypeSel5 = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.qtxtType5_10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType5_09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType5_08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType5_07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType5_06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType5_05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType5_04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType5_03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType5_02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType5_01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.grpType1 = New System.Windows.Forms.GroupBox()
        Me.lblType1 = New System.Windows.Forms.Label()
        Me.qbtnTypeSel1 = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.qtxtType1_10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType1_09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType1_08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType1_07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType1_06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType1_05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType1_04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType1_03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType1_02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType1_01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.grpType4 = New System.Windows.Forms.GroupBox()
        Me.lblType4 = New System.Windows.Forms.Label()
        Me.qbtnTypeSel4 = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.qtxtType4_10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType4_09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType4_08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType4_07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType4_06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType4_05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType4_04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType4_03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType4_02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType4_01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.grpType3 = New System.Windows.Forms.GroupBox()
        Me.lblType3 = New System.Windows.Forms.Label()
        Me.qbtnTypeSel3 = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.qtxtType3_10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType3_09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType3_08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType3_07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType3_06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType3_05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType3_04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType3_03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType3_02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType3_01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.qcboCat4 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcboCat5 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboCat3 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboCat2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.grpType2 = New System.Windows.Forms.GroupBox()
        Me.lblType2 = New System.Windows.Forms.Label()
        Me.qbtnTypeSel2 = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.qtxtType2_10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType2_09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType2_08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType2_07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType2_06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType2_05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType2_04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType2_03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType2_02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType2_01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.grpSite = New System.Windows.Forms.GroupBox()
        Me.qbtnSiteSel = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.qtxtSite10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblCat1 = New System.Windows.Forms.Label()
        Me.qcboCat1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblCat4 = New System.Windows.Forms.Label()
        Me.lblCat5 = New System.Windows.Forms.Label()
        Me.lblCat2 = New System.Windows.Forms.Label()
        Me.lblCat3 = New System.Windows.Forms.Label()
        Me.grpGroupBox.SuspendLayout()
        Me.grpRoom.SuspendLayout()
        Me.grpBuilding.SuspendLayout()
        Me.grpType5.SuspendLayout()
        Me.grpType1.SuspendLayout()
        Me.grpType4.SuspendLayout()
        Me.grpType3.SuspendLayout()
        Me.grpType2.SuspendLayout()
        Me.grpSite.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpGroupBox.Controls.Add(Me.qcboCat1)
        Me.grpGroupBox.Controls.Add(Me.qcboInvSet)
        Me.grpGroupBox.Controls.Add(Me.lblInvSet)
        Me.grpGroupBox.Controls.Add(Me.qdatInvDate)
        Me.grpGroupBox.Controls.Add(Me.lblInvDate)
        Me.grpGroupBox.Controls.Add(Me.qtxtCostRangeTo)
        Me.grpGroupBox.Controls.Add(Me.qtxtCostRangeFrom)
        Me.grpGroupBox.Controls.Add(Me.lblDash)
        Me.grpGroupBox.Controls.Add(Me.lblCostRange)
        Me.grpGroupBox.Controls.Add(Me.qcboBCStatus)
        Me.grpGroupBox.Controls.Add(Me.lblBCStatus)
        Me.grpGroupBox.Controls.Add(Me.qcboUpdMode)
        Me.grpGroupBox.Controls.Add(Me.lblUpdMode)
        Me.grpGroupBox.Controls.Add(Me.grpRoom)
        Me.grpGroupBox.Controls.Add(Me.qtxtState)
        Me.grpGroupBox.Controls.Add(Me.qtxtFederal)
        Me.grpGroupBox.Controls.Add(Me.qtxtLocal)
        Me.grpGroupBox.Controls.Add(Me.lblFederal)
        Me.grpGroupBox.Controls.Add(Me.lblState)
        Me.grpGroupBox.Controls.Add(Me.lblLocal)
        Me.grpGroupBox.Controls.Add(Me.grpBuilding)
        Me.grpGroupBox.Controls.Add(Me.grpType5)
        Me.grpGroupBox.Controls.Add(Me.grpType1)
        Me.grpGroupBox.Controls.Add(Me.grpType4)
        Me.grpGroupBox.Controls.Add(Me.grpType3)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.qcboCat4)
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Controls.Add(Me.qcboCat5)
        Me.grpGroupBox.Controls.Add(Me.qcboCat3)
        Me.grpGroupBox.Controls.Add(Me.qcboCat2)
        Me.grpGroupBox.Controls.Add(Me.grpType2)
        Me.grpGroupBox.Controls.Add(Me.grpSite)
        Me.grpGroupBox.Controls.Add(Me.lblCat1)
        Me.grpGroupBox.Controls.Add(Me.lblCat3)
        Me.grpGroupBox.Controls.Add(Me.lblCat4)
        Me.grpGroupBox.Controls.Add(Me.lblCat5)
        Me.grpGroupBox.Controls.Add(Me.lblCat2)
        Me.grpGroupBox.Location = New System.Drawing.Point(14, 14)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(882, 462)
        Me.grpGroupBox.TabIndex = 2
        Me.grpGroupBox.TabStop = False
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
        Me.qcboInvSet.Location = New System.Drawing.Point(601, 428)
        Me.qcboInvSet.Name = "qcboInvSet"
        Me.qcboInvSet.Size = New System.Drawing.Size(257, 21)
        Me.qcboInvSet.Sorted = True
        Me.qcboInvSet.TabIndex = 23
        '
        'lblInvSet
        '
        Me.lblInvSet.AutoSize = True
        Me.lblInvSet.Location = New System.Drawing.Point(517, 432)
        Me.lblInvSet.Name = "lblInvSet"
        Me.lblInvSet.Size = New System.Drawing.Size(76, 13)
        Me.lblInvSet.TabIndex = 287
        Me.lblInvSet.Text = "Inventory Set :"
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
        Me.qdatInvDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.CurrentDate
        Me.qdatInvDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDYYYY
        Me.qdatInvDate.Editable = True
        Me.qdatInvDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatInvDate.HasAssociateLabel = False
        Me.qdatInvDate.Location = New System.Drawing.Point(305, 400)
        Me.qdatInvDate.Name = "qdatInvDate"
        Me.qdatInvDate.ShowCheckBox = True
        Me.qdatInvDate.Size = New System.Drawing.Size(107, 20)
        Me.qdatInvDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Mild
        Me.qdatInvDate.TabIndex = 18
        Me.qdatInvDate.TabStop = False
        Me.qdatInvDate.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'lblInvDate
        '
        Me.lblInvDate.Location = New System.Drawing.Point(163, 400)
        Me.lblInvDate.Name = "lblInvDate"
        Me.lblInvDate.Size = New System.Drawing.Size(126, 20)
        Me.lblInvDate.TabIndex = 286
        Me.lblInvDate.Text = "Last Inventory Date :"
        Me.lblInvDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtCostRangeTo
        '
        Me.qtxtCostRangeTo.AllowNegativeNumbers = False
        Me.qtxtCostRangeTo.AssociateLabel = Nothing
        Me.qtxtCostRangeTo.AssociateLabelAutoSize = False
        Me.qtxtCostRangeTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtCostRangeTo.AssociateLabelPadding = 0
        Me.qtxtCostRangeTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtCostRangeTo.AssociateLabelText = Nothing
        Me.qtxtCostRangeTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCostRangeTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCostRangeTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCostRangeTo.ChangeBackColorOnFocus = True
        Me.qtxtCostRangeTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unknown
        Me.qtxtCostRangeTo.Editable = True
        Me.qtxtCostRangeTo.EnforceLowerCase = False
        Me.qtxtCostRangeTo.EnforceNormalCase = False
        Me.qtxtCostRangeTo.EnforceUpperCase = False
        Me.qtxtCostRangeTo.HasAssociateLabel = False
        Me.qtxtCostRangeTo.Location = New System.Drawing.Point(629, 400)
        Me.qtxtCostRangeTo.MaxLength = 30
        Me.qtxtCostRangeTo.MoneyPrecision = 2
        Me.qtxtCostRangeTo.Name = "qtxtCostRangeTo"
        Me.qtxtCostRangeTo.Size = New System.Drawing.Size(83, 20)
        Me.qtxtCostRangeTo.TabIndex = 20
        '
        'qtxtCostRangeFrom
        '
        Me.qtxtCostRangeFrom.AllowNegativeNumbers = False
        Me.qtxtCostRangeFrom.AssociateLabel = Nothing
        Me.qtxtCostRangeFrom.AssociateLabelAutoSize = False
        Me.qtxtCostRangeFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtCostRangeFrom.AssociateLabelPadding = 0
        Me.qtxtCostRangeFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtCostRangeFrom.AssociateLabelText = Nothing
        Me.qtxtCostRangeFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCostRangeFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCostRangeFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCostRangeFrom.ChangeBackColorOnFocus = True
        Me.qtxtCostRangeFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unknown
        Me.qtxtCostRangeFrom.Editable = True
        Me.qtxtCostRangeFrom.EnforceLowerCase = False
        Me.qtxtCostRangeFrom.EnforceNormalCase = False
        Me.qtxtCostRangeFrom.EnforceUpperCase = False
        Me.qtxtCostRangeFrom.HasAssociateLabel = False
        Me.qtxtCostRangeFrom.Location = New System.Drawing.Point(520, 400)
        Me.qtxtCostRangeFrom.MaxLength = 30
        Me.qtxtCostRangeFrom.MoneyPrecision = 2
        Me.qtxtCostRangeFrom.Name = "qtxtCostRangeFrom"
        Me.qtxtCostRangeFrom.Size = New System.Drawing.Size(86, 20)
        Me.qtxtCostRangeFrom.TabIndex = 19
        '
        'lblDash
        '
        Me.lblDash.AutoSize = True
        Me.lblDash.Location = New System.Drawing.Point(612, 404)
        Me.lblDash.Name = "lblDash"
        Me.lblDash.Size = New System.Drawing.Size(16, 13)
        Me.lblDash.TabIndex = 282
        Me.lblDash.Text = " - "
        '
        'lblCostRange
        '
        Me.lblCostRange.AutoSize = True
        Me.lblCostRange.Location = New System.Drawing.Point(448, 404)
        Me.lblCostRange.Name = "lblCostRange"
        Me.lblCostRange.Size = New System.Drawing.Size(66, 13)
        Me.lblCostRange.TabIndex = 281
        Me.lblCostRange.Text = "Cost Range:"
        '
        'qcboBCStatus
        '
        Me.qcboBCStatus.AssociateLabel = Nothing
        Me.qcboBCStatus.AssociateLabelAutoSize = False
        Me.qcboBCStatus.AssociateLabelHighlightOnFocus = False
        Me.qcboBCStatus.AssociateLabelPadding = 0
        Me.qcboBCStatus.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboBCStatus.AssociateLabelText = Nothing
        Me.qcboBCStatus.BackColor = System.Drawing.Color.White
        Me.qcboBCStatus.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboBCStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboBCStatus.Editable = True
        Me.qcboBCStatus.FormattingEnabled = True
        Me.qcboBCStatus.GrowOnGotFocus = False
        Me.qcboBCStatus.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboBCStatus.HasAssociateLabel = False
        Me.qcboBCStatus.IsMasterFile = False
        Me.qcboBCStatus.Items.AddRange(New Object() {"1 - Has barcode", "2 - Doesn't", "3 - Both"})
        Me.qcboBCStatus.Location = New System.Drawing.Point(105, 428)
        Me.qcboBCStatus.Name = "qcboBCStatus"
        Me.qcboBCStatus.Size = New System.Drawing.Size(144, 21)
        Me.qcboBCStatus.TabIndex = 21
        '
        'lblBCStatus
        '
        Me.lblBCStatus.AutoSize = True
        Me.lblBCStatus.Location = New System.Drawing.Point(16, 432)
        Me.lblBCStatus.Name = "lblBCStatus"
        Me.lblBCStatus.Size = New System.Drawing.Size(83, 13)
        Me.lblBCStatus.TabIndex = 277
        Me.lblBCStatus.Text = "Barcode Status:"
        '
        'qcboUpdMode
        '
        Me.qcboUpdMode.AssociateLabel = Nothing
        Me.qcboUpdMode.AssociateLabelAutoSize = False
        Me.qcboUpdMode.AssociateLabelHighlightOnFocus = False
        Me.qcboUpdMode.AssociateLabelPadding = 0
        Me.qcboUpdMode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboUpdMode.AssociateLabelText = Nothing
        Me.qcboUpdMode.BackColor = System.Drawing.Color.White
        Me.qcboUpdMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboUpdMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboUpdMode.Editable = True
        Me.qcboUpdMode.FormattingEnabled = True
        Me.qcboUpdMode.GrowOnGotFocus = False
        Me.qcboUpdMode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboUpdMode.HasAssociateLabel = False
        Me.qcboUpdMode.IsMasterFile = False
        Me.qcboUpdMode.Items.AddRange(New Object() {"1 - Report only", "2 - Update and report"})
        Me.qcboUpdMode.Location = New System.Drawing.Point(360, 428)
        Me.qcboUpdMode.Name = "qcboUpdMode"
        Me.qcboUpdMode.Size = New System.Drawing.Size(144, 21)
        Me.qcboUpdMode.TabIndex = 22
        '
        'lblUpdMode
        '
        Me.lblUpdMode.AutoSize = True
        Me.lblUpdMode.Location = New System.Drawing.Point(271, 432)
        Me.lblUpdMode.Name = "lblUpdMode"
        Me.lblUpdMode.Size = New System.Drawing.Size(78, 13)
        Me.lblUpdMode.TabIndex = 275
        Me.lblUpdMode.Text = "Update Mode :"
        '
        'grpRoom
        '
        Me.grpRoom.Controls.Add(Me.qbtnRoomSel)
        Me.grpRoom.Controls.Add(Me.qtxtRoom10)
        Me.grpRoom.Controls.Add(Me.qtxtRoom09)
        Me.grpRoom.Controls.Add(Me.qtxtRoom08)
        Me.grpRoom.Controls.Add(Me.qtxtRoom07)
        Me.grpRoom.Controls.Add(Me.qtxtRoom06)
        Me.grpRoom.Controls.Add(Me.qtxtRoom05)
        Me.grpRoom.Controls.Add(Me.qtxtRoom04)
        Me.grpRoom.Controls.Add(Me.qtxtRoom03)
        Me.grpRoom.Controls.Add(Me.qtxtRoom02)
        Me.grpRoom.Controls.Add(Me.qtxtRoom01)
        Me.grpRoom.Location = New System.Drawing.Point(60, 325)
        Me.grpRoom.Name = "grpRoom"
        Me.grpRoom.Size = New System.Drawing.Size(755, 41)
        Me.grpRoom.TabIndex = 266
        Me.grpRoom.TabStop = False
        Me.grpRoom.Text = "Room"
        '
        'qbtnRoomSel
        '
        Me.qbtnRoomSel.DisabledImage = Nothing
        Me.qbtnRoomSel.DisabledImageFileName = Nothing
        Me.qbtnRoomSel.EnabledImage = Nothing
        Me.qbtnRoomSel.EnabledImageFileName = Nothing
        Me.qbtnRoomSel.HighlightColor = System.Drawing.Color.Blue
        Me.qbtnRoomSel.HighlightOnMouseHover = True
        Me.qbtnRoomSel.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.qbtnRoomSel.HighlightRectOffset = 5
        Me.qbtnRoomSel.HighlightWidth = 1!
        Me.qbtnRoomSel.Location = New System.Drawing.Point(9, 14)
        Me.qbtnRoomSel.Name = "qbtnRoomSel"
        Me.qbtnRoomSel.Size = New System.Drawing.Size(54, 21)
        Me.qbtnRoomSel.TabIndex = 14
        Me.qbtnRoomSel.Text = "Select"
        Me.qbtnRoomSel.UseVisualStyleBackColor = True
        '
        'qtxtRoom10
        '
        Me.qtxtRoom10.AllowNegativeNumbers = False
        Me.qtxtRoom10.AssociateLabel = Nothing
        Me.qtxtRoom10.AssociateLabelAutoSize = False
        Me.qtxtRoom10.AssociateLabelHighlightOnFocus = False
        Me.qtxtRoom10.AssociateLabelPadding = 0
        Me.qtxtRoom10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtRoom10.AssociateLabelText = Nothing
        Me.qtxtRoom10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRoom10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRoom10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRoom10.ChangeBackColorOnFocus = True
        Me.qtxtRoom10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unknown
        Me.qtxtRoom10.Editable = False
        Me.qtxtRoom10.EnforceLowerCase = False
        Me.qtxtRoom10.EnforceNormalCase = False
        Me.qtxtRoom10.EnforceUpperCase = False
        Me.qtxtRoom10.HasAssociateLabel = False
        Me.qtxtRoom10.Location = New System.Drawing.Point(677, 14)
        Me.qtxtRoom10.MaxLength = 8
        Me.qtxtRoom10.MoneyPrecision = 2
        Me.qtxtRoom10.Name = "qtxtRoom10"
        Me.qtxtRoom10.ReadOnly = True
        Me.qtxtRoom10.Size = New System.Drawing.Size(68, 20)
        Me.qtxtRoom10.TabIndex = 244
        Me.qtxtRoom10.TabStop = False
        '
        'qtxtRoom09
        '
        Me.qtxtRoom09.AllowNegativeNumbers = False
        Me.qtxtRoom09.AssociateLabel = Nothing
        Me.qtxtRoom09.AssociateLabelAutoSize = False
        Me.qtxtRoom09.AssociateLabelHighlightOnFocus = False
        Me.qtxtRoom09.AssociateLabelPadding = 0
        Me.qtxtRoom09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtRoom09.AssociateLabelText = Nothing
        Me.qtxtRoom09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRoom09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRoom09.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRoom09.ChangeBackColorOnFocus = True
        Me.qtxtRoom09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unknown
        Me.qtxtRoom09.Editable = False
        Me.qtxtRoom09.EnforceLowerCase = False
        Me.qtxtRoom09.EnforceNormalCase = False
        Me.qtxtRoom09.EnforceUpperCase = False
        Me.qtxtRoom09.HasAssociateLabel = False
        Me.qtxtRoom09.Location = New System.Drawing.Point(609, 14)
        Me.qtxtRoom09.MaxLength = 8
        Me.qtxtRoom09.MoneyPrecision = 2
        Me.qtxtRoom09.Name = "qtxtRoom09"
        Me.qtxtRoom09.ReadOnly = True
        Me.qtxtRoom09.Size = New System.Drawing.Size(68, 20)
        Me.qtxtRoom09.TabIndex = 243
        Me.qtxtRoom09.TabStop = False
        '
        'qtxtRoom08
        '
        Me.qtxtRoom08.AllowNegativeNumbers = False
        Me.qtxtRoom08.AssociateLabel = Nothing
        Me.qtxtRoom08.AssociateLabelAutoSize = False
        Me.qtxtRoom08.AssociateLabelHighlightOnFocus = False
        Me.qtxtRoom08.AssociateLabelPadding = 0
        Me.qtxtRoom08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtRoom08.AssociateLabelText = Nothing
        Me.qtxtRoom08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRoom08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRoom08.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRoom08.ChangeBackColorOnFocus = True
        Me.qtxtRoom08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unknown
        Me.qtxtRoom08.Editable = False
        Me.qtxtRoom08.EnforceLowerCase = False
        Me.qtxtRoom08.EnforceNormalCase = False
        Me.qtxtRoom08.EnforceUpperCase = False
        Me.qtxtRoom08.HasAssociateLabel = False
        Me.qtxtRoom08.Location = New System.Drawing.Point(541, 14)
        Me.qtxtRoom08.MaxLength = 8
        Me.qtxtRoom08.MoneyPrecision = 2
        Me.qtxtRoom08.Name = "qtxtRoom08"
        Me.qtxtRoom08.ReadOnly = True
        Me.qtxtRoom08.Size = New System.Drawing.Size(68, 20)
        Me.qtxtRoom08.TabIndex = 242
        Me.qtxtRoom08.TabStop = False
        '
        'qtxtRoom07
        '
        Me.qtxtRoom07.AllowNegativeNumbers = False
        Me.qtxtRoom07.AssociateLabel = Nothing
        Me.qtxtRoom07.AssociateLabelAutoSize = False
        Me.qtxtRoom07.AssociateLabelHighlightOnFocus = False
        Me.qtxtRoom07.AssociateLabelPadding = 0
        Me.qtxtRoom07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtRoom07.AssociateLabelText = Nothing
        Me.qtxtRoom07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRoom07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRoom07.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRoom07.ChangeBackColorOnFocus = True
        Me.qtxtRoom07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unknown
        Me.qtxtRoom07.Editable = False
        Me.qtxtRoom07.EnforceLowerCase = False
        Me.qtxtRoom07.EnforceNormalCase = False
        Me.qtxtRoom07.EnforceUpperCase = False
        Me.qtxtRoom07.HasAssociateLabel = False
        Me.qtxtRoom07.Location = New System.Drawing.Point(473, 14)
        Me.qtxtRoom07.MaxLength = 8
        Me.qtxtRoom07.MoneyPrecision = 2
        Me.qtxtRoom07.Name = "qtxtRoom07"
        Me.qtxtRoom07.ReadOnly = True
        Me.qtxtRoom07.Size = New System.Drawing.Size(68, 20)
        Me.qtxtRoom07.TabIndex = 241
        Me.qtxtRoom07.TabStop = False
        '
        'qtxtRoom06
        '
        Me.qtxtRoom06.AllowNegativeNumbers = False
        Me.qtxtRoom06.AssociateLabel = Nothing
        Me.qtxtRoom06.AssociateLabelAutoSize = False
        Me.qtxtRoom06.AssociateLabelHighlightOnFocus = False
        Me.qtxtRoom06.AssociateLabelPadding = 0
        Me.qtxtRoom06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtRoom06.AssociateLabelText = Nothing
        Me.qtxtRoom06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRoom06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRoom06.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRoom06.ChangeBackColorOnFocus = True
        Me.qtxtRoom06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unknown
        Me.qtxtRoom06.Editable = False
        Me.qtxtRoom06.EnforceLowerCase = False
        Me.qtxtRoom06.EnforceNormalCase = False
        Me.qtxtRoom06.EnforceUpperCase = False
        Me.qtxtRoom06.HasAssociateLabel = False
        Me.qtxtRoom06.Location = New System.Drawing.Point(405, 14)
        Me.qtxtRoom06.MaxLength = 8
        Me.qtxtRoom06.MoneyPrecision = 2
        Me.qtxtRoom06.Name = "qtxtRoom06"
        Me.qtxtRoom06.ReadOnly = True
        Me.qtxtRoom06.Size = New System.Drawing.Size(68, 20)
        Me.qtxtRoom06.TabIndex = 240
        Me.qtxtRoom06.TabStop = False
        '
        'qtxtRoom05
        '
        Me.qtxtRoom05.AllowNegativeNumbers = False
        Me.qtxtRoom05.AssociateLabel = Nothing
        Me.qtxtRoom05.AssociateLabelAutoSize = False
        Me.qtxtRoom05.AssociateLabelHighlightOnFocus = False
        Me.qtxtRoom05.AssociateLabelPadding = 0
        Me.qtxtRoom05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtRoom05.AssociateLabelText = Nothing
        Me.qtxtRoom05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRoom05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRoom05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRoom05.ChangeBackColorOnFocus = True
        Me.qtxtRoom05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unknown
        Me.qtxtRoom05.Editable = False
        Me.qtxtRoom05.EnforceLowerCase = False
        Me.qtxtRoom05.EnforceNormalCase = False
        Me.qtxtRoom05.EnforceUpperCase = False
        Me.qtxtRoom05.HasAssociateLabel = False
        Me.qtxtRoom05.Location = New System.Drawing.Point(337, 14)
        Me.qtxtRoom05.MaxLength = 8
        Me.qtxtRoom05.MoneyPrecision = 2
        Me.qtxtRoom05.Name = "qtxtRoom05"
        Me.qtxtRoom05.ReadOnly = True
        Me.qtxtRoom05.Size = New System.Drawing.Size(68, 20)
        Me.qtxtRoom05.TabIndex = 239
        Me.qtxtRoom05.TabStop = False
        '
        'qtxtRoom04
        '
        Me.qtxtRoom04.AllowNegativeNumbers = False
        Me.qtxtRoom04.AssociateLabel = Nothing
        Me.qtxtRoom04.AssociateLabelAutoSize = False
        Me.qtxtRoom04.AssociateLabelHighlightOnFocus = False
        Me.qtxtRoom04.AssociateLabelPadding = 0
        Me.qtxtRoom04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtRoom04.AssociateLabelText = Nothing
        Me.qtxtRoom04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRoom04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRoom04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRoom04.ChangeBackColorOnFocus = True
        Me.qtxtRoom04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unknown
        Me.qtxtRoom04.Editable = False
        Me.qtxtRoom04.EnforceLowerCase = False
        Me.qtxtRoom04.EnforceNormalCase = False
        Me.qtxtRoom04.EnforceUpperCase = False
        Me.qtxtRoom04.HasAssociateLabel = False
        Me.qtxtRoom04.Location = New System.Drawing.Point(269, 14)
        Me.qtxtRoom04.MaxLength = 8
        Me.qtxtRoom04.MoneyPrecision = 2
        Me.qtxtRoom04.Name = "qtxtRoom04"
        Me.qtxtRoom04.ReadOnly = True
        Me.qtxtRoom04.Size = New System.Drawing.Size(68, 20)
        Me.qtxtRoom04.TabIndex = 238
        Me.qtxtRoom04.TabStop = False
        '
        'qtxtRoom03
        '
        Me.qtxtRoom03.AllowNegativeNumbers = False
        Me.qtxtRoom03.AssociateLabel = Nothing
        Me.qtxtRoom03.AssociateLabelAutoSize = False
        Me.qtxtRoom03.AssociateLabelHighlightOnFocus = False
        Me.qtxtRoom03.AssociateLabelPadding = 0
        Me.qtxtRoom03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtRoom03.AssociateLabelText = Nothing
        Me.qtxtRoom03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRoom03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRoom03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRoom03.ChangeBackColorOnFocus = True
        Me.qtxtRoom03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unknown
        Me.qtxtRoom03.Editable = False
        Me.qtxtRoom03.EnforceLowerCase = False
        Me.qtxtRoom03.EnforceNormalCase = False
        Me.qtxtRoom03.EnforceUpperCase = False
        Me.qtxtRoom03.HasAssociateLabel = False
        Me.qtxtRoom03.Location = New System.Drawing.Point(201, 14)
        Me.qtxtRoom03.MaxLength = 8
        Me.qtxtRoom03.MoneyPrecision = 2
        Me.qtxtRoom03.Name = "qtxtRoom03"
        Me.qtxtRoom03.ReadOnly = True
        Me.qtxtRoom03.Size = New System.Drawing.Size(68, 20)
        Me.qtxtRoom03.TabIndex = 237
        Me.qtxtRoom03.TabStop = False
        '
        'qtxtRoom02
        '
        Me.qtxtRoom02.AllowNegativeNumbers = False
        Me.qtxtRoom02.AssociateLabel = Nothing
        Me.qtxtRoom02.AssociateLabelAutoSize = False
        Me.qtxtRoom02.AssociateLabelHighlightOnFocus = False
        Me.qtxtRoom02.AssociateLabelPadding = 0
        Me.qtxtRoom02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtRoom02.AssociateLabelText = Nothing
        Me.qtxtRoom02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRoom02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRoom02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRoom02.ChangeBackColorOnFocus = True
        Me.qtxtRoom02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unknown
        Me.qtxtRoom02.Editable = False
        Me.qtxtRoom02.EnforceLowerCase = False
        Me.qtxtRoom02.EnforceNormalCase = False
        Me.qtxtRoom02.EnforceUpperCase = False
        Me.qtxtRoom02.HasAssociateLabel = False
        Me.qtxtRoom02.Location = New System.Drawing.Point(133, 14)
        Me.qtxtRoom02.MaxLength = 8
        Me.qtxtRoom02.MoneyPrecision = 2
        Me.qtxtRoom02.Name = "qtxtRoom02"
        Me.qtxtRoom02.ReadOnly = True
        Me.qtxtRoom02.Size = New System.Drawing.Size(68, 20)
        Me.qtxtRoom02.TabIndex = 236
        Me.qtxtRoom02.TabStop = False
        '
        'qtxtRoom01
        '
        Me.qtxtRoom01.AllowNegativeNumbers = False
        Me.qtxtRoom01.AssociateLabel = Nothing
        Me.qtxtRoom01.AssociateLabelAutoSize = False
        Me.qtxtRoom01.AssociateLabelHighlightOnFocus = False
        Me.qtxtRoom01.AssociateLabelPadding = 0
        Me.qtxtRoom01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtRoom01.AssociateLabelText = Nothing
        Me.qtxtRoom01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRoom01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRoom01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRoom01.ChangeBackColorOnFocus = True
        Me.qtxtRoom01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unknown
        Me.qtxtRoom01.Editable = False
        Me.qtxtRoom01.EnforceLowerCase = False
        Me.qtxtRoom01.EnforceNormalCase = False
        Me.qtxtRoom01.EnforceUpperCase = False
        Me.qtxtRoom01.HasAssociateLabel = False
        Me.qtxtRoom01.Location = New System.Drawing.Point(65, 14)
        Me.qtxtRoom01.MaxLength = 8
        Me.qtxtRoom01.MoneyPrecision = 2
        Me.qtxtRoom01.Name = "qtxtRoom01"
        Me.qtxtRoom01.ReadOnly = True
        Me.qtxtRoom01.Size = New System.Drawing.Size(68, 20)
        Me.qtxtRoom01.TabIndex = 234
        Me.qtxtRoom01.TabStop = False
        '
        'qtxtState
        '
        Me.qtxtState.AllowNegativeNumbers = False
        Me.qtxtState.AssociateLabel = Nothing
        Me.qtxtState.AssociateLabelAutoSize = False
        Me.qtxtState.AssociateLabelHighlightOnFocus = False
        Me.qtxtState.AssociateLabelPadding = 0
        Me.qtxtState.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtState.AssociateLabelText = Nothing
        Me.qtxtState.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtState.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtState.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtState.ChangeBackColorOnFocus = True
        Me.qtxtState.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unknown
        Me.qtxtState.Editable = True
        Me.qtxtState.EnforceLowerCase = False
        Me.qtxtState.EnforceNormalCase = False
        Me.qtxtState.EnforceUpperCase = False
        Me.qtxtState.HasAssociateLabel = False
        Me.qtxtState.Location = New System.Drawing.Point(447, 372)
        Me.qtxtState.MaxLength = 30
        Me.qtxtState.MoneyPrecision = 2
        Me.qtxtState.Name = "qtxtState"
        Me.qtxtState.Size = New System.Drawing.Size(71, 20)
        Me.qtxtState.TabIndex = 16
        '
        'qtxtFederal
        '
        Me.qtxtFederal.AllowNegativeNumbers = False
        Me.qtxtFederal.AssociateLabel = Nothing
        Me.qtxtFederal.AssociateLabelAutoSize = False
        Me.qtxtFederal.AssociateLabelHighlightOnFocus = False
        Me.qtxtFederal.AssociateLabelPadding = 0
        Me.qtxtFederal.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFederal.AssociateLabelText = Nothing
        Me.qtxtFederal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederal.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFederal.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFederal.ChangeBackColorOnFocus = True
        Me.qtxtFederal.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unknown
        Me.qtxtFederal.Editable = True
        Me.qtxtFederal.EnforceLowerCase = False
        Me.qtxtFederal.EnforceNormalCase = False
        Me.qtxtFederal.EnforceUpperCase = False
        Me.qtxtFederal.HasAssociateLabel = False
        Me.qtxtFederal.Location = New System.Drawing.Point(604, 372)
        Me.qtxtFederal.MaxLength = 30
        Me.qtxtFederal.MoneyPrecision = 2
        Me.qtxtFederal.Name = "qtxtFederal"
        Me.qtxtFederal.Size = New System.Drawing.Size(71, 20)
        Me.qtxtFederal.TabIndex = 17
        '
        'qtxtLocal
        '
        Me.qtxtLocal.AllowNegativeNumbers = False
        Me.qtxtLocal.AssociateLabel = Nothing
        Me.qtxtLocal.AssociateLabelAutoSize = False
        Me.qtxtLocal.AssociateLabelHighlightOnFocus = False
        Me.qtxtLocal.AssociateLabelPadding = 0
        Me.qtxtLocal.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLocal.AssociateLabelText = Nothing
        Me.qtxtLocal.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocal.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocal.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLocal.ChangeBackColorOnFocus = True
        Me.qtxtLocal.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unknown
        Me.qtxtLocal.Editable = True
        Me.qtxtLocal.EnforceLowerCase = False
        Me.qtxtLocal.EnforceNormalCase = False
        Me.qtxtLocal.EnforceUpperCase = False
        Me.qtxtLocal.HasAssociateLabel = False
        Me.qtxtLocal.Location = New System.Drawing.Point(313, 372)
        Me.qtxtLocal.MaxLength = 30
        Me.qtxtLocal.MoneyPrecision = 2
        Me.qtxtLocal.Name = "qtxtLocal"
        Me.qtxtLocal.Size = New System.Drawing.Size(71, 20)
        Me.qtxtLocal.TabIndex = 15
        '
        'lblFederal
        '
        Me.lblFederal.AutoSize = True
        Me.lblFederal.Location = New System.Drawing.Point(544, 376)
        Me.lblFederal.Name = "lblFederal"
        Me.lblFederal.Size = New System.Drawing.Size(48, 13)
        Me.lblFederal.TabIndex = 269
        Me.lblFederal.Text = "Federal :"
        '
        'lblState
        '
        Me.lblState.AutoSize = True
        Me.lblState.Location = New System.Drawing.Point(403, 376)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(38, 13)
        Me.lblState.TabIndex = 268
        Me.lblState.Text = "State :"
        '
        'lblLocal
        '
        Me.lblLocal.AutoSize = True
        Me.lblLocal.Location = New System.Drawing.Point(226, 376)
        Me.lblLocal.Name = "lblLocal"
        Me.lblLocal.Size = New System.Drawing.Size(75, 13)
        Me.lblLocal.TabIndex = 267
        Me.lblLocal.Text = "Project Local :"
        '
        'grpBuilding
        '
        Me.grpBuilding.Controls.Add(Me.qbtnBldgSel)
        Me.grpBuilding.Controls.Add(Me.qtxtBldg10)
        Me.grpBuilding.Controls.Add(Me.qtxtBldg09)
        Me.grpBuilding.Controls.Add(Me.qtxtBldg08)
        Me.grpBuilding.Controls.Add(Me.qtxtBldg07)
        Me.grpBuilding.Controls.Add(Me.qtxtBldg06)
        Me.grpBuilding.Controls.Add(Me.qtxtBldg05)
        Me.grpBuilding.Controls.Add(Me.qtxtBldg04)
        Me.grpBuilding.Controls.Add(Me.qtxtBldg03)
        Me.grpBuilding.Controls.Add(Me.qtxtBldg02)
        Me.grpBuilding.Controls.Add(Me.qtxtBldg01)
        Me.grpBuilding.Location = New System.Drawing.Point(60, 278)
        Me.grpBuilding.Name = "grpBuilding"
        Me.grpBuilding.Size = New System.Drawing.Size(755, 41)
        Me.grpBuilding.TabIndex = 265
        Me.grpBuilding.TabStop = False
        Me.grpBuilding.Text = "Building"
        '
        'qbtnBldgSel
        '
        Me.qbtnBldgSel.DisabledImage = Nothing
        Me.qbtnBldgSel.DisabledImageFileName = Nothing
        Me.qbtnBldgSel.EnabledImage = Nothing
        Me.qbtnBldgSel.EnabledImageFileName = Nothing
        Me.qbtnBldgSel.HighlightColor = System.Drawing.Color.Blue
        Me.qbtnBldgSel.HighlightOnMouseHover = True
        Me.qbtnBldgSel.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.qbtnBldgSel.HighlightRectOffset = 5
        Me.qbtnBldgSel.HighlightWidth = 1!
        Me.qbtnBldgSel.Location = New System.Drawing.Point(9, 14)
        Me.qbtnBldgSel.Name = "qbtnBldgSel"
        Me.qbtnBldgSel.Size = New System.Drawing.Size(54, 21)
        Me.qbtnBldgSel.TabIndex = 13
        Me.qbtnBldgSel.Text = "Select"
        Me.qbtnBldgSel.UseVisualStyleBackColor = True
        '
        'qtxtBldg10
        '
        Me.qtxtBldg10.AllowNegativeNumbers = False
        Me.qtxtBldg10.AssociateLabel = Nothing
        Me.qtxtBldg10.AssociateLabelAutoSize = False
        Me.qtxtBldg10.AssociateLabelHighlightOnFocus = False
        Me.qtxtBldg10.AssociateLabelPadding = 0
        Me.qtxtBldg10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBldg10.AssociateLabelText = Nothing
        Me.qtxtBldg10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBldg10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBldg10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBldg10.ChangeBackColorOnFocus = True
        Me.qtxtBldg10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unknown
        Me.qtxtBldg10.Editable = False
        Me.qtxtBldg10.EnforceLowerCase = False
        Me.qtxtBldg10.EnforceNormalCase = False
        Me.qtxtBldg10.EnforceUpperCase = False
        Me.qtxtBldg10.HasAssociateLabel = False
        Me.qtxtBldg10.Location = New System.Drawing.Point(677, 15)
        Me.qtxtBldg10.MaxLength = 8
        Me.qtxtBldg10.MoneyPrecision = 2
        Me.qtxtBldg10.Name = "qtxtBldg10"
        Me.qtxtBldg10.ReadOnly = True
        Me.qtxtBldg10.Size = New System.Drawing.Size(68, 20)
        Me.qtxtBldg10.TabIndex = 244
        Me.qtxtBldg10.TabStop = False
        '
        'qtxtBldg09
        '
        Me.qtxtBldg09.AllowNegativeNumbers = False
        Me.qtxtBldg09.AssociateLabel = Nothing
        Me.qtxtBldg09.AssociateLabelAutoSize = False
        Me.qtxtBldg09.AssociateLabelHighlightOnFocus = False
        Me.qtxtBldg09.AssociateLabelPadding = 0
        Me.qtxtBldg09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBldg09.AssociateLabelText = Nothing
        Me.qtxtBldg09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBldg09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBldg09.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBldg09.ChangeBackColorOnFocus = True
        Me.qtxtBldg09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unknown
        Me.qtxtBldg09.Editable = False
        Me.qtxtBldg09.EnforceLowerCase = False
        Me.qtxtBldg09.EnforceNormalCase = False
        Me.qtxtBldg09.EnforceUpperCase = False
        Me.qtxtBldg09.HasAssociateLabel = False
        Me.qtxtBldg09.Location = New System.Drawing.Point(609, 15)
        Me.qtxtBldg09.MaxLength = 8
        Me.qtxtBldg09.MoneyPrecision = 2
        Me.qtxtBldg09.Name = "qtxtBldg09"
        Me.qtxtBldg09.ReadOnly = True
        Me.qtxtBldg09.Size = New System.Drawing.Size(68, 20)
        Me.qtxtBldg09.TabIndex = 243
        Me.qtxtBldg09.TabStop = False
        '
        'qtxtBldg08
        '
        Me.qtxtBldg08.AllowNegativeNumbers = False
        Me.qtxtBldg08.AssociateLabel = Nothing
        Me.qtxtBldg08.AssociateLabelAutoSize = False
        Me.qtxtBldg08.AssociateLabelHighlightOnFocus = False
        Me.qtxtBldg08.AssociateLabelPadding = 0
        Me.qtxtBldg08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBldg08.AssociateLabelText = Nothing
        Me.qtxtBldg08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBldg08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBldg08.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBldg08.ChangeBackColorOnFocus = True
        Me.qtxtBldg08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unknown
        Me.qtxtBldg08.Editable = False
        Me.qtxtBldg08.EnforceLowerCase = False
        Me.qtxtBldg08.EnforceNormalCase = False
        Me.qtxtBldg08.EnforceUpperCase = False
        Me.qtxtBldg08.HasAssociateLabel = False
        Me.qtxtBldg08.Location = New System.Drawing.Point(541, 15)
        Me.qtxtBldg08.MaxLength = 8
        Me.qtxtBldg08.MoneyPrecision = 2
        Me.qtxtBldg08.Name = "qtxtBldg08"
        Me.qtxtBldg08.ReadOnly = True
        Me.qtxtBldg08.Size = New System.Drawing.Size(68, 20)
        Me.qtxtBldg08.TabIndex = 242
        Me.qtxtBldg08.TabStop = False
        '
        'qtxtBldg07
        '
        Me.qtxtBldg07.AllowNegativeNumbers = False
        Me.qtxtBldg07.AssociateLabel = Nothing
        Me.qtxtBldg07.AssociateLabelAutoSize = False
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
End Class
