Partial Class ucFAS127
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Me.qtxtLocalFrom4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocalFrom4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLocalFrom4.ChangeBackColorOnFocus = True
        Me.qtxtLocalFrom4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtLocalFrom4.Editable = True
        Me.qtxtLocalFrom4.EnforceLowerCase = False
        Me.qtxtLocalFrom4.EnforceNormalCase = False
        Me.qtxtLocalFrom4.EnforceUpperCase = False
        Me.qtxtLocalFrom4.HasAssociateLabel = False
        Me.qtxtLocalFrom4.Location = New System.Drawing.Point(484, 281)
        Me.qtxtLocalFrom4.MaxLength = 8
        Me.qtxtLocalFrom4.MoneyPrecision = 2
        Me.qtxtLocalFrom4.Name = "qtxtLocalFrom4"
        Me.qtxtLocalFrom4.Size = New System.Drawing.Size(54, 20)
        Me.qtxtLocalFrom4.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtLocalFrom4.StripTabsFromClipboardText = True
        Me.qtxtLocalFrom4.TabIndex = 77
        '
        'qtxtLocalTo3
        '
        Me.qtxtLocalTo3.AllowNegativeNumbers = False
        Me.qtxtLocalTo3.AssociateLabel = Nothing
        Me.qtxtLocalTo3.AssociateLabelAutoSize = False
        Me.qtxtLocalTo3.AssociateLabelHighlightOnFocus = False
        Me.qtxtLocalTo3.AssociateLabelPadding = 0
        Me.qtxtLocalTo3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtLocalTo3.AssociateLabelText = Nothing
        Me.qtxtLocalTo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocalTo3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocalTo3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLocalTo3.ChangeBackColorOnFocus = True
        Me.qtxtLocalTo3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtLocalTo3.Editable = True
        Me.qtxtLocalTo3.EnforceLowerCase = False
        Me.qtxtLocalTo3.EnforceNormalCase = False
        Me.qtxtLocalTo3.EnforceUpperCase = False
        Me.qtxtLocalTo3.HasAssociateLabel = False
        Me.qtxtLocalTo3.Location = New System.Drawing.Point(424, 281)
        Me.qtxtLocalTo3.MaxLength = 8
        Me.qtxtLocalTo3.MoneyPrecision = 2
        Me.qtxtLocalTo3.Name = "qtxtLocalTo3"
        Me.qtxtLocalTo3.Size = New System.Drawing.Size(54, 20)
        Me.qtxtLocalTo3.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtLocalTo3.StripTabsFromClipboardText = True
        Me.qtxtLocalTo3.TabIndex = 76
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(416, 284)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(10, 13)
        Me.Label41.TabIndex = 364
        Me.Label41.Text = "-"
        '
        'qtxtLocalFrom3
        '
        Me.qtxtLocalFrom3.AllowNegativeNumbers = False
        Me.qtxtLocalFrom3.AssociateLabel = Nothing
        Me.qtxtLocalFrom3.AssociateLabelAutoSize = False
        Me.qtxtLocalFrom3.AssociateLabelHighlightOnFocus = False
        Me.qtxtLocalFrom3.AssociateLabelPadding = 0
        Me.qtxtLocalFrom3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtLocalFrom3.AssociateLabelText = Nothing
        Me.qtxtLocalFrom3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocalFrom3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocalFrom3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLocalFrom3.ChangeBackColorOnFocus = True
        Me.qtxtLocalFrom3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtLocalFrom3.Editable = True
        Me.qtxtLocalFrom3.EnforceLowerCase = False
        Me.qtxtLocalFrom3.EnforceNormalCase = False
        Me.qtxtLocalFrom3.EnforceUpperCase = False
        Me.qtxtLocalFrom3.HasAssociateLabel = False
        Me.qtxtLocalFrom3.Location = New System.Drawing.Point(364, 281)
        Me.qtxtLocalFrom3.MaxLength = 8
        Me.qtxtLocalFrom3.MoneyPrecision = 2
        Me.qtxtLocalFrom3.Name = "qtxtLocalFrom3"
        Me.qtxtLocalFrom3.Size = New System.Drawing.Size(54, 20)
        Me.qtxtLocalFrom3.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtLocalFrom3.StripTabsFromClipboardText = True
        Me.qtxtLocalFrom3.TabIndex = 75
        '
        'qtxtLocalTo2
        '
        Me.qtxtLocalTo2.AllowNegativeNumbers = False
        Me.qtxtLocalTo2.AssociateLabel = Nothing
        Me.qtxtLocalTo2.AssociateLabelAutoSize = False
        Me.qtxtLocalTo2.AssociateLabelHighlightOnFocus = False
        Me.qtxtLocalTo2.AssociateLabelPadding = 0
        Me.qtxtLocalTo2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtLocalTo2.AssociateLabelText = Nothing
        Me.qtxtLocalTo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocalTo2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocalTo2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLocalTo2.ChangeBackColorOnFocus = True
        Me.qtxtLocalTo2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtLocalTo2.Editable = True
        Me.qtxtLocalTo2.EnforceLowerCase = False
        Me.qtxtLocalTo2.EnforceNormalCase = False
        Me.qtxtLocalTo2.EnforceUpperCase = False
        Me.qtxtLocalTo2.HasAssociateLabel = False
        Me.qtxtLocalTo2.Location = New System.Drawing.Point(304, 281)
        Me.qtxtLocalTo2.MaxLength = 8
        Me.qtxtLocalTo2.MoneyPrecision = 2
        Me.qtxtLocalTo2.Name = "qtxtLocalTo2"
        Me.qtxtLocalTo2.Size = New System.Drawing.Size(54, 20)
        Me.qtxtLocalTo2.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtLocalTo2.StripTabsFromClipboardText = True
        Me.qtxtLocalTo2.TabIndex = 74
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(296, 284)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(10, 13)
        Me.Label40.TabIndex = 361
        Me.Label40.Text = "-"
        '
        'qtxtLocalFrom2
        '
        Me.qtxtLocalFrom2.AllowNegativeNumbers = False
        Me.qtxtLocalFrom2.AssociateLabel = Nothing
        Me.qtxtLocalFrom2.AssociateLabelAutoSize = False
        Me.qtxtLocalFrom2.AssociateLabelHighlightOnFocus = False
        Me.qtxtLocalFrom2.AssociateLabelPadding = 0
        Me.qtxtLocalFrom2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtLocalFrom2.AssociateLabelText = Nothing
        Me.qtxtLocalFrom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocalFrom2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocalFrom2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLocalFrom2.ChangeBackColorOnFocus = True
        Me.qtxtLocalFrom2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtLocalFrom2.Editable = True
        Me.qtxtLocalFrom2.EnforceLowerCase = False
        Me.qtxtLocalFrom2.EnforceNormalCase = False
        Me.qtxtLocalFrom2.EnforceUpperCase = False
        Me.qtxtLocalFrom2.HasAssociateLabel = False
        Me.qtxtLocalFrom2.Location = New System.Drawing.Point(244, 281)
        Me.qtxtLocalFrom2.MaxLength = 8
        Me.qtxtLocalFrom2.MoneyPrecision = 2
        Me.qtxtLocalFrom2.Name = "qtxtLocalFrom2"
        Me.qtxtLocalFrom2.Size = New System.Drawing.Size(54, 20)
        Me.qtxtLocalFrom2.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtLocalFrom2.StripTabsFromClipboardText = True
        Me.qtxtLocalFrom2.TabIndex = 73
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(59, 284)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(59, 13)
        Me.Label39.TabIndex = 359
        Me.Label39.Text = "Proj/Local:"
        '
        'qtxtLocalTo1
        '
        Me.qtxtLocalTo1.AllowNegativeNumbers = False
        Me.qtxtLocalTo1.AssociateLabel = Nothing
        Me.qtxtLocalTo1.AssociateLabelAutoSize = False
        Me.qtxtLocalTo1.AssociateLabelHighlightOnFocus = False
        Me.qtxtLocalTo1.AssociateLabelPadding = 0
        Me.qtxtLocalTo1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtLocalTo1.AssociateLabelText = Nothing
        Me.qtxtLocalTo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocalTo1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocalTo1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLocalTo1.ChangeBackColorOnFocus = True
        Me.qtxtLocalTo1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtLocalTo1.Editable = True
        Me.qtxtLocalTo1.EnforceLowerCase = False
        Me.qtxtLocalTo1.EnforceNormalCase = False
        Me.qtxtLocalTo1.EnforceUpperCase = False
        Me.qtxtLocalTo1.HasAssociateLabel = False
        Me.qtxtLocalTo1.Location = New System.Drawing.Point(184, 281)
        Me.qtxtLocalTo1.MaxLength = 8
        Me.qtxtLocalTo1.MoneyPrecision = 2
        Me.qtxtLocalTo1.Name = "qtxtLocalTo1"
        Me.qtxtLocalTo1.Size = New System.Drawing.Size(54, 20)
        Me.qtxtLocalTo1.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtLocalTo1.StripTabsFromClipboardText = True
        Me.qtxtLocalTo1.TabIndex = 72
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(176, 284)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(10, 13)
        Me.Label38.TabIndex = 357
        Me.Label38.Text = "-"
        '
        'qtxtLocalFrom1
        '
        Me.qtxtLocalFrom1.AllowNegativeNumbers = False
        Me.qtxtLocalFrom1.AssociateLabel = Nothing
        Me.qtxtLocalFrom1.AssociateLabelAutoSize = False
        Me.qtxtLocalFrom1.AssociateLabelHighlightOnFocus = False
        Me.qtxtLocalFrom1.AssociateLabelPadding = 0
        Me.qtxtLocalFrom1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtLocalFrom1.AssociateLabelText = Nothing
        Me.qtxtLocalFrom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocalFrom1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocalFrom1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLocalFrom1.ChangeBackColorOnFocus = True
        Me.qtxtLocalFrom1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtLocalFrom1.Editable = True
        Me.qtxtLocalFrom1.EnforceLowerCase = False
        Me.qtxtLocalFrom1.EnforceNormalCase = False
        Me.qtxtLocalFrom1.EnforceUpperCase = False
        Me.qtxtLocalFrom1.HasAssociateLabel = False
        Me.qtxtLocalFrom1.Location = New System.Drawing.Point(124, 281)
        Me.qtxtLocalFrom1.MaxLength = 8
        Me.qtxtLocalFrom1.MoneyPrecision = 2
        Me.qtxtLocalFrom1.Name = "qtxtLocalFrom1"
        Me.qtxtLocalFrom1.Size = New System.Drawing.Size(54, 20)
        Me.qtxtLocalFrom1.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtLocalFrom1.StripTabsFromClipboardText = True
        Me.qtxtLocalFrom1.TabIndex = 71
        '
        'qtxtGLFundTo7
        '
        Me.qtxtGLFundTo7.AllowNegativeNumbers = False
        Me.qtxtGLFundTo7.AssociateLabel = Nothing
        Me.qtxtGLFundTo7.AssociateLabelAutoSize = False
        Me.qtxtGLFundTo7.AssociateLabelHighlightOnFocus = False
        Me.qtxtGLFundTo7.AssociateLabelPadding = 0
        Me.qtxtGLFundTo7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtGLFundTo7.AssociateLabelText = Nothing
        Me.qtxtGLFundTo7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundTo7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundTo7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtGLFundTo7.ChangeBackColorOnFocus = True
        Me.qtxtGLFundTo7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtGLFundTo7.Editable = True
        Me.qtxtGLFundTo7.EnforceLowerCase = False
        Me.qtxtGLFundTo7.EnforceNormalCase = False
        Me.qtxtGLFundTo7.EnforceUpperCase = False
        Me.qtxtGLFundTo7.HasAssociateLabel = False
        Me.qtxtGLFundTo7.Location = New System.Drawing.Point(810, 246)
        Me.qtxtGLFundTo7.MaxLength = 4
        Me.qtxtGLFundTo7.MoneyPrecision = 2
        Me.qtxtGLFundTo7.Name = "qtxtGLFundTo7"
        Me.qtxtGLFundTo7.Size = New System.Drawing.Size(46, 20)
        Me.qtxtGLFundTo7.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtGLFundTo7.StripTabsFromClipboardText = True
        Me.qtxtGLFundTo7.TabIndex = 70
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(801, 249)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(10, 13)
        Me.Label30.TabIndex = 354
        Me.Label30.Text = "-"
        '
        'qtxtGLFundFrom7
        '
        Me.qtxtGLFundFrom7.AllowNegativeNumbers = False
        Me.qtxtGLFundFrom7.AssociateLabel = Nothing
        Me.qtxtGLFundFrom7.AssociateLabelAutoSize = False
        Me.qtxtGLFundFrom7.AssociateLabelHighlightOnFocus = False
        Me.qtxtGLFundFrom7.AssociateLabelPadding = 0
        Me.qtxtGLFundFrom7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtGLFundFrom7.AssociateLabelText = Nothing
        Me.qtxtGLFundFrom7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundFrom7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundFrom7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtGLFundFrom7.ChangeBackColorOnFocus = True
        Me.qtxtGLFundFrom7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtGLFundFrom7.Editable = True
        Me.qtxtGLFundFrom7.EnforceLowerCase = False
        Me.qtxtGLFundFrom7.EnforceNormalCase = False
        Me.qtxtGLFundFrom7.EnforceUpperCase = False
        Me.qtxtGLFundFrom7.HasAssociateLabel = False
        Me.qtxtGLFundFrom7.Location = New System.Drawing.Point(757, 246)
        Me.qtxtGLFundFrom7.MaxLength = 4
        Me.qtxtGLFundFrom7.MoneyPrecision = 2
        Me.qtxtGLFundFrom7.Name = "qtxtGLFundFrom7"
        Me.qtxtGLFundFrom7.Size = New System.Drawing.Size(46, 20)
        Me.qtxtGLFundFrom7.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtGLFundFrom7.StripTabsFromClipboardText = True
        Me.qtxtGLFundFrom7.TabIndex = 69
        '
        'qtxtGLFundTo6
        '
        Me.qtxtGLFundTo6.AllowNegativeNumbers = False
        Me.qtxtGLFundTo6.AssociateLabel = Nothing
        Me.qtxtGLFundTo6.AssociateLabelAutoSize = False
        Me.qtxtGLFundTo6.AssociateLabelHighlightOnFocus = False
        Me.qtxtGLFundTo6.AssociateLabelPadding = 0
        Me.qtxtGLFundTo6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtGLFundTo6.AssociateLabelText = Nothing
        Me.qtxtGLFundTo6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundTo6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundTo6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtGLFundTo6.ChangeBackColorOnFocus = True
        Me.qtxtGLFundTo6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtGLFundTo6.Editable = True
        Me.qtxtGLFundTo6.EnforceLowerCase = False
        Me.qtxtGLFundTo6.EnforceNormalCase = False
        Me.qtxtGLFundTo6.EnforceUpperCase = False
        Me.qtxtGLFundTo6.HasAssociateLabel = False
        Me.qtxtGLFundTo6.Location = New System.Drawing.Point(705, 246)
        Me.qtxtGLFundTo6.MaxLength = 4
        Me.qtxtGLFundTo6.MoneyPrecision = 2
        Me.qtxtGLFundTo6.Name = "qtxtGLFundTo6"
        Me.qtxtGLFundTo6.Size = New System.Drawing.Size(46, 20)
        Me.qtxtGLFundTo6.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtGLFundTo6.StripTabsFromClipboardText = True
        Me.qtxtGLFundTo6.TabIndex = 68
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(696, 249)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(10, 13)
        Me.Label31.TabIndex = 351
        Me.Label31.Text = "-"
        '
        'qtxtGLFundFrom6
        '
        Me.qtxtGLFundFrom6.AllowNegativeNumbers = False
        Me.qtxtGLFundFrom6.AssociateLabel = Nothing
        Me.qtxtGLFundFrom6.AssociateLabelAutoSize = False
        Me.qtxtGLFundFrom6.AssociateLabelHighlightOnFocus = False
        Me.qtxtGLFundFrom6.AssociateLabelPadding = 0
        Me.qtxtGLFundFrom6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtGLFundFrom6.AssociateLabelText = Nothing
        Me.qtxtGLFundFrom6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundFrom6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundFrom6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtGLFundFrom6.ChangeBackColorOnFocus = True
        Me.qtxtGLFundFrom6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtGLFundFrom6.Editable = True
        Me.qtxtGLFundFrom6.EnforceLowerCase = False
        Me.qtxtGLFundFrom6.EnforceNormalCase = False
        Me.qtxtGLFundFrom6.EnforceUpperCase = False
        Me.qtxtGLFundFrom6.HasAssociateLabel = False
        Me.qtxtGLFundFrom6.Location = New System.Drawing.Point(652, 246)
        Me.qtxtGLFundFrom6.MaxLength = 4
        Me.qtxtGLFundFrom6.MoneyPrecision = 2
        Me.qtxtGLFundFrom6.Name = "qtxtGLFundFrom6"
        Me.qtxtGLFundFrom6.Size = New System.Drawing.Size(46, 20)
        Me.qtxtGLFundFrom6.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtGLFundFrom6.StripTabsFromClipboardText = True
        Me.qtxtGLFundFrom6.TabIndex = 67
        '
        'qtxtGLFundTo5
        '
        Me.qtxtGLFundTo5.AllowNegativeNumbers = False
        Me.qtxtGLFundTo5.AssociateLabel = Nothing
        Me.qtxtGLFundTo5.AssociateLabelAutoSize = False
        Me.qtxtGLFundTo5.AssociateLabelHighlightOnFocus = False
        Me.qtxtGLFundTo5.AssociateLabelPadding = 0
        Me.qtxtGLFundTo5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtGLFundTo5.AssociateLabelText = Nothing
        Me.qtxtGLFundTo5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundTo5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundTo5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtGLFundTo5.ChangeBackColorOnFocus = True
        Me.qtxtGLFundTo5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtGLFundTo5.Editable = True
        Me.qtxtGLFundTo5.EnforceLowerCase = False
        Me.qtxtGLFundTo5.EnforceNormalCase = False
        Me.qtxtGLFundTo5.EnforceUpperCase = False
        Me.qtxtGLFundTo5.HasAssociateLabel = False
        Me.qtxtGLFundTo5.Location = New System.Drawing.Point(600, 246)
        Me.qtxtGLFundTo5.MaxLength = 4
        Me.qtxtGLFundTo5.MoneyPrecision = 2
        Me.qtxtGLFundTo5.Name = "qtxtGLFundTo5"
        Me.qtxtGLFundTo5.Size = New System.Drawing.Size(46, 20)
        Me.qtxtGLFundTo5.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtGLFundTo5.StripTabsFromClipboardText = True
        Me.qtxtGLFundTo5.TabIndex = 66
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(591, 249)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(10, 13)
        Me.Label32.TabIndex = 348
        Me.Label32.Text = "-"
        '
        'qtxtGLFundFrom5
        '
        Me.qtxtGLFundFrom5.AllowNegativeNumbers = False
        Me.qtxtGLFundFrom5.AssociateLabel = Nothing
        Me.qtxtGLFundFrom5.AssociateLabelAutoSize = False
        Me.qtxtGLFundFrom5.AssociateLabelHighlightOnFocus = False
        Me.qtxtGLFundFrom5.AssociateLabelPadding = 0
        Me.qtxtGLFundFrom5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtGLFundFrom5.AssociateLabelText = Nothing
        Me.qtxtGLFundFrom5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundFrom5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundFrom5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtGLFundFrom5.ChangeBackColorOnFocus = True
        Me.qtxtGLFundFrom5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtGLFundFrom5.Editable = True
        Me.qtxtGLFundFrom5.EnforceLowerCase = False
        Me.qtxtGLFundFrom5.EnforceNormalCase = False
        Me.qtxtGLFundFrom5.EnforceUpperCase = False
        Me.qtxtGLFundFrom5.HasAssociateLabel = False
        Me.qtxtGLFundFrom5.Location = New System.Drawing.Point(547, 246)
        Me.qtxtGLFundFrom5.MaxLength = 4
        Me.qtxtGLFundFrom5.MoneyPrecision = 2
        Me.qtxtGLFundFrom5.Name = "qtxtGLFundFrom5"
        Me.qtxtGLFundFrom5.Size = New System.Drawing.Size(46, 20)
        Me.qtxtGLFundFrom5.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtGLFundFrom5.StripTabsFromClipboardText = True
        Me.qtxtGLFundFrom5.TabIndex = 65
        '
        'qtxtGLFundTo4
        '
        Me.qtxtGLFundTo4.AllowNegativeNumbers = False
        Me.qtxtGLFundTo4.AssociateLabel = Nothing
        Me.qtxtGLFundTo4.AssociateLabelAutoSize = False
        Me.qtxtGLFundTo4.AssociateLabelHighlightOnFocus = False
        Me.qtxtGLFundTo4.AssociateLabelPadding = 0
        Me.qtxtGLFundTo4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtGLFundTo4.AssociateLabelText = Nothing
        Me.qtxtGLFundTo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundTo4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundTo4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtGLFundTo4.ChangeBackColorOnFocus = True
        Me.qtxtGLFundTo4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtGLFundTo4.Editable = True
        Me.qtxtGLFundTo4.EnforceLowerCase = False
        Me.qtxtGLFundTo4.EnforceNormalCase = False
        Me.qtxtGLFundTo4.EnforceUpperCase = False
        Me.qtxtGLFundTo4.HasAssociateLabel = False
        Me.qtxtGLFundTo4.Location = New System.Drawing.Point(495, 246)
        Me.qtxtGLFundTo4.MaxLength = 4
        Me.qtxtGLFundTo4.MoneyPrecision = 2
        Me.qtxtGLFundTo4.Name = "qtxtGLFundTo4"
        Me.qtxtGLFundTo4.Size = New System.Drawing.Size(46, 20)
        Me.qtxtGLFundTo4.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtGLFundTo4.StripTabsFromClipboardText = True
        Me.qtxtGLFundTo4.TabIndex = 64
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(486, 249)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(10, 13)
        Me.Label33.TabIndex = 345
        Me.Label33.Text = "-"
        '
        'qtxtGLFundFrom4
        '
        Me.qtxtGLFundFrom4.AllowNegativeNumbers = False
        Me.qtxtGLFundFrom4.AssociateLabel = Nothing
        Me.qtxtGLFundFrom4.AssociateLabelAutoSize = False
        Me.qtxtGLFundFrom4.AssociateLabelHighlightOnFocus = False
        Me.qtxtGLFundFrom4.AssociateLabelPadding = 0
        Me.qtxtGLFundFrom4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtGLFundFrom4.AssociateLabelText = Nothing
        Me.qtxtGLFundFrom4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundFrom4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundFrom4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtGLFundFrom4.ChangeBackColorOnFocus = True
        Me.qtxtGLFundFrom4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtGLFundFrom4.Editable = True
        Me.qtxtGLFundFrom4.EnforceLowerCase = False
        Me.qtxtGLFundFrom4.EnforceNormalCase = False
        Me.qtxtGLFundFrom4.EnforceUpperCase = False
        Me.qtxtGLFundFrom4.HasAssociateLabel = False
        Me.qtxtGLFundFrom4.Location = New System.Drawing.Point(442, 246)
        Me.qtxtGLFundFrom4.MaxLength = 4
        Me.qtxtGLFundFrom4.MoneyPrecision = 2
        Me.qtxtGLFundFrom4.Name = "qtxtGLFundFrom4"
        Me.qtxtGLFundFrom4.Size = New System.Drawing.Size(46, 20)
        Me.qtxtGLFundFrom4.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtGLFundFrom4.StripTabsFromClipboardText = True
        Me.qtxtGLFundFrom4.TabIndex = 63
        '
        'qtxtGLFundTo3
        '
        Me.qtxtGLFundTo3.AllowNegativeNumbers = False
        Me.qtxtGLFundTo3.AssociateLabel = Nothing
        Me.qtxtGLFundTo3.AssociateLabelAutoSize = False
        Me.qtxtGLFundTo3.AssociateLabelHighlightOnFocus = False
        Me.qtxtGLFundTo3.AssociateLabelPadding = 0
        Me.qtxtGLFundTo3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtGLFundTo3.AssociateLabelText = Nothing
        Me.qtxtGLFundTo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundTo3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundTo3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtGLFundTo3.ChangeBackColorOnFocus = True
        Me.qtxtGLFundTo3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtGLFundTo3.Editable = True
        Me.qtxtGLFundTo3.EnforceLowerCase = False
        Me.qtxtGLFundTo3.EnforceNormalCase = False
        Me.qtxtGLFundTo3.EnforceUpperCase = False
        Me.qtxtGLFundTo3.HasAssociateLabel = False
        Me.qtxtGLFundTo3.Location = New System.Drawing.Point(390, 246)
        Me.qtxtGLFundTo3.MaxLength = 4
        Me.qtxtGLFundTo3.MoneyPrecision = 2
        Me.qtxtGLFundTo3.Name = "qtxtGLFundTo3"
        Me.qtxtGLFundTo3.Size = New System.Drawing.Size(46, 20)
        Me.qtxtGLFundTo3.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtGLFundTo3.StripTabsFromClipboardText = True
        Me.qtxtGLFundTo3.TabIndex = 62
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(381, 249)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(10, 13)
        Me.Label34.TabIndex = 342
        Me.Label34.Text = "-"
        '
        'qtxtGLFundFrom3
        '
        Me.qtxtGLFundFrom3.AllowNegativeNumbers = False
        Me.qtxtGLFundFrom3.AssociateLabel = Nothing
        Me.qtxtGLFundFrom3.AssociateLabelAutoSize = False
        Me.qtxtGLFundFrom3.AssociateLabelHighlightOnFocus = False
        Me.qtxtGLFundFrom3.AssociateLabelPadding = 0
        Me.qtxtGLFundFrom3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtGLFundFrom3.AssociateLabelText = Nothing
        Me.qtxtGLFundFrom3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundFrom3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundFrom3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtGLFundFrom3.ChangeBackColorOnFocus = True
        Me.qtxtGLFundFrom3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtGLFundFrom3.Editable = True
        Me.qtxtGLFundFrom3.EnforceLowerCase = False
        Me.qtxtGLFundFrom3.EnforceNormalCase = False
        Me.qtxtGLFundFrom3.EnforceUpperCase = False
        Me.qtxtGLFundFrom3.HasAssociateLabel = False
        Me.qtxtGLFundFrom3.Location = New System.Drawing.Point(337, 246)
        Me.qtxtGLFundFrom3.MaxLength = 4
        Me.qtxtGLFundFrom3.MoneyPrecision = 2
        Me.qtxtGLFundFrom3.Name = "qtxtGLFundFrom3"
        Me.qtxtGLFundFrom3.Size = New System.Drawing.Size(46, 20)
        Me.qtxtGLFundFrom3.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtGLFundFrom3.StripTabsFromClipboardText = True
        Me.qtxtGLFundFrom3.TabIndex = 61
        '
        'qtxtGLFundTo2
        '
        Me.qtxtGLFundTo2.AllowNegativeNumbers = False
        Me.qtxtGLFundTo2.AssociateLabel = Nothing
        Me.qtxtGLFundTo2.AssociateLabelAutoSize = False
        Me.qtxtGLFundTo2.AssociateLabelHighlightOnFocus = False
        Me.qtxtGLFundTo2.AssociateLabelPadding = 0
        Me.qtxtGLFundTo2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtGLFundTo2.AssociateLabelText = Nothing
        Me.qtxtGLFundTo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundTo2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundTo2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtGLFundTo2.ChangeBackColorOnFocus = True
        Me.qtxtGLFundTo2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtGLFundTo2.Editable = True
        Me.qtxtGLFundTo2.EnforceLowerCase = False
        Me.qtxtGLFundTo2.EnforceNormalCase = False
        Me.qtxtGLFundTo2.EnforceUpperCase = False
        Me.qtxtGLFundTo2.HasAssociateLabel = False
        Me.qtxtGLFundTo2.Location = New System.Drawing.Point(284, 246)
        Me.qtxtGLFundTo2.MaxLength = 4
        Me.qtxtGLFundTo2.MoneyPrecision = 2
        Me.qtxtGLFundTo2.Name = "qtxtGLFundTo2"
        Me.qtxtGLFundTo2.Size = New System.Drawing.Size(46, 20)
        Me.qtxtGLFundTo2.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtGLFundTo2.StripTabsFromClipboardText = True
        Me.qtxtGLFundTo2.TabIndex = 60
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(275, 249)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(10, 13)
        Me.Label35.TabIndex = 339
        Me.Label35.Text = "-"
        '
        'qtxtGLFundFrom2
        '
        Me.qtxtGLFundFrom2.AllowNegativeNumbers = False
        Me.qtxtGLFundFrom2.AssociateLabel = Nothing
        Me.qtxtGLFundFrom2.AssociateLabelAutoSize = False
        Me.qtxtGLFundFrom2.AssociateLabelHighlightOnFocus = False
        Me.qtxtGLFundFrom2.AssociateLabelPadding = 0
        Me.qtxtGLFundFrom2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtGLFundFrom2.AssociateLabelText = Nothing
        Me.qtxtGLFundFrom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundFrom2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundFrom2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtGLFundFrom2.ChangeBackColorOnFocus = True
        Me.qtxtGLFundFrom2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtGLFundFrom2.Editable = True
        Me.qtxtGLFundFrom2.EnforceLowerCase = False
        Me.qtxtGLFundFrom2.EnforceNormalCase = False
        Me.qtxtGLFundFrom2.EnforceUpperCase = False
        Me.qtxtGLFundFrom2.HasAssociateLabel = False
        Me.qtxtGLFundFrom2.Location = New System.Drawing.Point(231, 246)
        Me.qtxtGLFundFrom2.MaxLength = 4
        Me.qtxtGLFundFrom2.MoneyPrecision = 2
        Me.qtxtGLFundFrom2.Name = "qtxtGLFundFrom2"
        Me.qtxtGLFundFrom2.Size = New System.Drawing.Size(46, 20)
        Me.qtxtGLFundFrom2.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtGLFundFrom2.StripTabsFromClipboardText = True
        Me.qtxtGLFundFrom2.TabIndex = 59
        '
        'qtxtGLFundTo1
        '
        Me.qtxtGLFundTo1.AllowNegativeNumbers = False
        Me.qtxtGLFundTo1.AssociateLabel = Nothing
        Me.qtxtGLFundTo1.AssociateLabelAutoSize = False
        Me.qtxtGLFundTo1.AssociateLabelHighlightOnFocus = False
        Me.qtxtGLFundTo1.AssociateLabelPadding = 0
        Me.qtxtGLFundTo1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtGLFundTo1.AssociateLabelText = Nothing
        Me.qtxtGLFundTo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundTo1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundTo1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtGLFundTo1.ChangeBackColorOnFocus = True
        Me.qtxtGLFundTo1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtGLFundTo1.Editable = True
        Me.qtxtGLFundTo1.EnforceLowerCase = False
        Me.qtxtGLFundTo1.EnforceNormalCase = False
        Me.qtxtGLFundTo1.EnforceUpperCase = False
        Me.qtxtGLFundTo1.HasAssociateLabel = False
        Me.qtxtGLFundTo1.Location = New System.Drawing.Point(177, 246)
        Me.qtxtGLFundTo1.MaxLength = 4
        Me.qtxtGLFundTo1.MoneyPrecision = 2
        Me.qtxtGLFundTo1.Name = "qtxtGLFundTo1"
        Me.qtxtGLFundTo1.Size = New System.Drawing.Size(46, 20)
        Me.qtxtGLFundTo1.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtGLFundTo1.StripTabsFromClipboardText = True
        Me.qtxtGLFundTo1.TabIndex = 58
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(168, 249)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(10, 13)
        Me.Label36.TabIndex = 336
        Me.Label36.Text = "-"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(67, 249)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(51, 13)
        Me.Label37.TabIndex = 335
        Me.Label37.Text = "GL Fund:"
        '
        'qtxtGLFundFrom1
        '
        Me.qtxtGLFundFrom1.AllowNegativeNumbers = False
        Me.qtxtGLFundFrom1.AssociateLabel = Nothing
        Me.qtxtGLFundFrom1.AssociateLabelAutoSize = False
        Me.qtxtGLFundFrom1.AssociateLabelHighlightOnFocus = False
        Me.qtxtGLFundFrom1.AssociateLabelPadding = 0
        Me.qtxtGLFundFrom1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtGLFundFrom1.AssociateLabelText = Nothing
        Me.qtxtGLFundFrom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundFrom1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtGLFundFrom1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtGLFundFrom1.ChangeBackColorOnFocus = True
        Me.qtxtGLFundFrom1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtGLFundFrom1.Editable = True
        Me.qtxtGLFundFrom1.EnforceLowerCase = False
        Me.qtxtGLFundFrom1.EnforceNormalCase = False
        Me.qtxtGLFundFrom1.EnforceUpperCase = False
        Me.qtxtGLFundFrom1.HasAssociateLabel = False
        Me.qtxtGLFundFrom1.Location = New System.Drawing.Point(124, 246)
        Me.qtxtGLFundFrom1.MaxLength = 4
        Me.qtxtGLFundFrom1.MoneyPrecision = 2
        Me.qtxtGLFundFrom1.Name = "qtxtGLFundFrom1"
        Me.qtxtGLFundFrom1.Size = New System.Drawing.Size(46, 20)
        Me.qtxtGLFundFrom1.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtGLFundFrom1.StripTabsFromClipboardText = True
        Me.qtxtGLFundFrom1.TabIndex = 57
        '
        'qtxtLocationTo7
        '
        Me.qtxtLocationTo7.AllowNegativeNumbers = False
        Me.qtxtLocationTo7.AssociateLabel = Nothing
        Me.qtxtLocationTo7.AssociateLabelAutoSize = False
        Me.qtxtLocationTo7.AssociateLabelHighlightOnFocus = False
        Me.qtxtLocationTo7.AssociateLabelPadding = 0
        Me.qtxtLocationTo7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtLocationTo7.AssociateLabelText = Nothing
        Me.qtxtLocationTo7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationTo7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationTo7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLocationTo7.ChangeBackColorOnFocus = True
        Me.qtxtLocationTo7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtLocationTo7.Editable = True
        Me.qtxtLocationTo7.EnforceLowerCase = False
        Me.qtxtLocationTo7.EnforceNormalCase = False
        Me.qtxtLocationTo7.EnforceUpperCase = False
        Me.qtxtLocationTo7.HasAssociateLabel = False
        Me.qtxtLocationTo7.Location = New System.Drawing.Point(810, 220)
        Me.qtxtLocationTo7.MaxLength = 4
        Me.qtxtLocationTo7.MoneyPrecision = 2
        Me.qtxtLocationTo7.Name = "qtxtLocationTo7"
        Me.qtxtLocationTo7.Size = New System.Drawing.Size(46, 20)
        Me.qtxtLocationTo7.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtLocationTo7.StripTabsFromClipboardText = True
        Me.qtxtLocationTo7.TabIndex = 56
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(801, 223)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(10, 13)
        Me.Label22.TabIndex = 332
        Me.Label22.Text = "-"
        '
        'qtxtLocationFrom7
        '
        Me.qtxtLocationFrom7.AllowNegativeNumbers = False
        Me.qtxtLocationFrom7.AssociateLabel = Nothing
        Me.qtxtLocationFrom7.AssociateLabelAutoSize = False
        Me.qtxtLocationFrom7.AssociateLabelHighlightOnFocus = False
        Me.qtxtLocationFrom7.AssociateLabelPadding = 0
        Me.qtxtLocationFrom7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtLocationFrom7.AssociateLabelText = Nothing
        Me.qtxtLocationFrom7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationFrom7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationFrom7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLocationFrom7.ChangeBackColorOnFocus = True
        Me.qtxtLocationFrom7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtLocationFrom7.Editable = True
        Me.qtxtLocationFrom7.EnforceLowerCase = False
        Me.qtxtLocationFrom7.EnforceNormalCase = False
        Me.qtxtLocationFrom7.EnforceUpperCase = False
        Me.qtxtLocationFrom7.HasAssociateLabel = False
        Me.qtxtLocationFrom7.Location = New System.Drawing.Point(757, 220)
        Me.qtxtLocationFrom7.MaxLength = 4
        Me.qtxtLocationFrom7.MoneyPrecision = 2
        Me.qtxtLocationFrom7.Name = "qtxtLocationFrom7"
        Me.qtxtLocationFrom7.Size = New System.Drawing.Size(46, 20)
        Me.qtxtLocationFrom7.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtLocationFrom7.StripTabsFromClipboardText = True
        Me.qtxtLocationFrom7.TabIndex = 55
        '
        'qtxtLocationTo6
        '
        Me.qtxtLocationTo6.AllowNegativeNumbers = False
        Me.qtxtLocationTo6.AssociateLabel = Nothing
        Me.qtxtLocationTo6.AssociateLabelAutoSize = False
        Me.qtxtLocationTo6.AssociateLabelHighlightOnFocus = False
        Me.qtxtLocationTo6.AssociateLabelPadding = 0
        Me.qtxtLocationTo6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtLocationTo6.AssociateLabelText = Nothing
        Me.qtxtLocationTo6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationTo6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationTo6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLocationTo6.ChangeBackColorOnFocus = True
        Me.qtxtLocationTo6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtLocationTo6.Editable = True
        Me.qtxtLocationTo6.EnforceLowerCase = False
        Me.qtxtLocationTo6.EnforceNormalCase = False
        Me.qtxtLocationTo6.EnforceUpperCase = False
        Me.qtxtLocationTo6.HasAssociateLabel = False
        Me.qtxtLocationTo6.Location = New System.Drawing.Point(705, 220)
        Me.qtxtLocationTo6.MaxLength = 4
        Me.qtxtLocationTo6.MoneyPrecision = 2
        Me.qtxtLocationTo6.Name = "qtxtLocationTo6"
        Me.qtxtLocationTo6.Size = New System.Drawing.Size(46, 20)
        Me.qtxtLocationTo6.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtLocationTo6.StripTabsFromClipboardText = True
        Me.qtxtLocationTo6.TabIndex = 54
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(696, 223)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(10, 13)
        Me.Label23.TabIndex = 329
        Me.Label23.Text = "-"
        '
        'qtxtLocationFrom6
        '
        Me.qtxtLocationFrom6.AllowNegativeNumbers = False
        Me.qtxtLocationFrom6.AssociateLabel = Nothing
        Me.qtxtLocationFrom6.AssociateLabelAutoSize = False
        Me.qtxtLocationFrom6.AssociateLabelHighlightOnFocus = False
        Me.qtxtLocationFrom6.AssociateLabelPadding = 0
        Me.qtxtLocationFrom6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtLocationFrom6.AssociateLabelText = Nothing
        Me.qtxtLocationFrom6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationFrom6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationFrom6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLocationFrom6.ChangeBackColorOnFocus = True
        Me.qtxtLocationFrom6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtLocationFrom6.Editable = True
        Me.qtxtLocationFrom6.EnforceLowerCase = False
        Me.qtxtLocationFrom6.EnforceNormalCase = False
        Me.qtxtLocationFrom6.EnforceUpperCase = False
        Me.qtxtLocationFrom6.HasAssociateLabel = False
        Me.qtxtLocationFrom6.Location = New System.Drawing.Point(652, 220)
        Me.qtxtLocationFrom6.MaxLength = 4
        Me.qtxtLocationFrom6.MoneyPrecision = 2
        Me.qtxtLocationFrom6.Name = "qtxtLocationFrom6"
        Me.qtxtLocationFrom6.Size = New System.Drawing.Size(46, 20)
        Me.qtxtLocationFrom6.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtLocationFrom6.StripTabsFromClipboardText = True
        Me.qtxtLocationFrom6.TabIndex = 53
        '
        'qtxtLocationTo5
        '
        Me.qtxtLocationTo5.AllowNegativeNumbers = False
        Me.qtxtLocationTo5.AssociateLabel = Nothing
        Me.qtxtLocationTo5.AssociateLabelAutoSize = False
        Me.qtxtLocationTo5.AssociateLabelHighlightOnFocus = False
        Me.qtxtLocationTo5.AssociateLabelPadding = 0
        Me.qtxtLocationTo5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtLocationTo5.AssociateLabelText = Nothing
        Me.qtxtLocationTo5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationTo5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationTo5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLocationTo5.ChangeBackColorOnFocus = True
        Me.qtxtLocationTo5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtLocationTo5.Editable = True
        Me.qtxtLocationTo5.EnforceLowerCase = False
        Me.qtxtLocationTo5.EnforceNormalCase = False
        Me.qtxtLocationTo5.EnforceUpperCase = False
        Me.qtxtLocationTo5.HasAssociateLabel = False
        Me.qtxtLocationTo5.Location = New System.Drawing.Point(600, 220)
        Me.qtxtLocationTo5.MaxLength = 4
        Me.qtxtLocationTo5.MoneyPrecision = 2
        Me.qtxtLocationTo5.Name = "qtxtLocationTo5"
        Me.qtxtLocationTo5.Size = New System.Drawing.Size(46, 20)
        Me.qtxtLocationTo5.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtLocationTo5.StripTabsFromClipboardText = True
        Me.qtxtLocationTo5.TabIndex = 52
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(591, 223)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(10, 13)
        Me.Label24.TabIndex = 326
        Me.Label24.Text = "-"
        '
        'qtxtLocationFrom5
        '
        Me.qtxtLocationFrom5.AllowNegativeNumbers = False
        Me.qtxtLocationFrom5.AssociateLabel = Nothing
        Me.qtxtLocationFrom5.AssociateLabelAutoSize = False
        Me.qtxtLocationFrom5.AssociateLabelHighlightOnFocus = False
        Me.qtxtLocationFrom5.AssociateLabelPadding = 0
        Me.qtxtLocationFrom5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtLocationFrom5.AssociateLabelText = Nothing
        Me.qtxtLocationFrom5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationFrom5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationFrom5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLocationFrom5.ChangeBackColorOnFocus = True
        Me.qtxtLocationFrom5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtLocationFrom5.Editable = True
        Me.qtxtLocationFrom5.EnforceLowerCase = False
        Me.qtxtLocationFrom5.EnforceNormalCase = False
        Me.qtxtLocationFrom5.EnforceUpperCase = False
        Me.qtxtLocationFrom5.HasAssociateLabel = False
        Me.qtxtLocationFrom5.Location = New System.Drawing.Point(547, 220)
        Me.qtxtLocationFrom5.MaxLength = 4
        Me.qtxtLocationFrom5.MoneyPrecision = 2
        Me.qtxtLocationFrom5.Name = "qtxtLocationFrom5"
        Me.qtxtLocationFrom5.Size = New System.Drawing.Size(46, 20)
        Me.qtxtLocationFrom5.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtLocationFrom5.StripTabsFromClipboardText = True
        Me.qtxtLocationFrom5.TabIndex = 51
        '
        'qtxtLocationTo4
        '
        Me.qtxtLocationTo4.AllowNegativeNumbers = False
        Me.qtxtLocationTo4.AssociateLabel = Nothing
        Me.qtxtLocationTo4.AssociateLabelAutoSize = False
        Me.qtxtLocationTo4.AssociateLabelHighlightOnFocus = False
        Me.qtxtLocationTo4.AssociateLabelPadding = 0
        Me.qtxtLocationTo4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtLocationTo4.AssociateLabelText = Nothing
        Me.qtxtLocationTo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationTo4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationTo4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLocationTo4.ChangeBackColorOnFocus = True
        Me.qtxtLocationTo4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtLocationTo4.Editable = True
        Me.qtxtLocationTo4.EnforceLowerCase = False
        Me.qtxtLocationTo4.EnforceNormalCase = False
        Me.qtxtLocationTo4.EnforceUpperCase = False
        Me.qtxtLocationTo4.HasAssociateLabel = False
        Me.qtxtLocationTo4.Location = New System.Drawing.Point(495, 220)
        Me.qtxtLocationTo4.MaxLength = 4
        Me.qtxtLocationTo4.MoneyPrecision = 2
        Me.qtxtLocationTo4.Name = "qtxtLocationTo4"
        Me.qtxtLocationTo4.Size = New System.Drawing.Size(46, 20)
        Me.qtxtLocationTo4.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtLocationTo4.StripTabsFromClipboardText = True
        Me.qtxtLocationTo4.TabIndex = 50
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(486, 223)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(10, 13)
        Me.Label25.TabIndex = 323
        Me.Label25.Text = "-"
        '
        'qtxtLocationFrom4
        '
        Me.qtxtLocationFrom4.AllowNegativeNumbers = False
        Me.qtxtLocationFrom4.AssociateLabel = Nothing
        Me.qtxtLocationFrom4.AssociateLabelAutoSize = False
        Me.qtxtLocationFrom4.AssociateLabelHighlightOnFocus = False
        Me.qtxtLocationFrom4.AssociateLabelPadding = 0
        Me.qtxtLocationFrom4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default
        Me.qtxtLocationFrom4.AssociateLabelText = Nothing
        Me.qtxtLocationFrom4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationFrom4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub

End Class
