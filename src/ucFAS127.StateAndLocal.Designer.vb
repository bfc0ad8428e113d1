Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem
Imports TELTANORSystem.GUI
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.GUI.Functions
Imports TELTANORSystem.SharedFunctions
Partial Public Class ucFAS127

    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Label62.Location = New System.Drawing.Point(296, 388)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(10, 13)
        Label62.TabIndex = 411
        Label62.Text = "-"
        '
        'qtxtFederalFrom2
        '
        qtxtFederalFrom2.AllowNegativeNumbers = False
        qtxtFederalFrom2.AssociateLabel = Nothing
        qtxtFederalFrom2.AssociateLabelAutoSize = False
        qtxtFederalFrom2.AssociateLabelHighlightOnFocus = False
        qtxtFederalFrom2.AssociateLabelPadding = 0
        qtxtFederalFrom2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtFederalFrom2.AssociateLabelText = Nothing
        qtxtFederalFrom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtFederalFrom2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtFederalFrom2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtFederalFrom2.ChangeBackColorOnFocus = True
        qtxtFederalFrom2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtFederalFrom2.Editable = True
        qtxtFederalFrom2.EnforceLowerCase = False
        qtxtFederalFrom2.EnforceNormalCase = False
        qtxtFederalFrom2.EnforceUpperCase = False
        qtxtFederalFrom2.HasAssociateLabel = False
        qtxtFederalFrom2.Location = New System.Drawing.Point(244, 385)
        qtxtFederalFrom2.MaxLength = 8
        qtxtFederalFrom2.MoneyPrecision = 2
        qtxtFederalFrom2.Name = "qtxtFederalFrom2"
        qtxtFederalFrom2.Size = New System.Drawing.Size(54, 20)
        qtxtFederalFrom2.StripTabsAndNewlinesFromClipboardText = True
        qtxtFederalFrom2.StripTabsFromClipboardText = True
        qtxtFederalFrom2.TabIndex = 105
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.Location = New System.Drawing.Point(50, 388)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(68, 13)
        Label63.TabIndex = 409
        Label63.Text = "Proj/Federal:"
        '
        'qtxtFederalTo1
        '
        qtxtFederalTo1.AllowNegativeNumbers = False
        qtxtFederalTo1.AssociateLabel = Nothing
        qtxtFederalTo1.AssociateLabelAutoSize = False
        qtxtFederalTo1.AssociateLabelHighlightOnFocus = False
        qtxtFederalTo1.AssociateLabelPadding = 0
        qtxtFederalTo1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtFederalTo1.AssociateLabelText = Nothing
        qtxtFederalTo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtFederalTo1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtFederalTo1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtFederalTo1.ChangeBackColorOnFocus = True
        qtxtFederalTo1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtFederalTo1.Editable = True
        qtxtFederalTo1.EnforceLowerCase = False
        qtxtFederalTo1.EnforceNormalCase = False
        qtxtFederalTo1.EnforceUpperCase = False
        qtxtFederalTo1.HasAssociateLabel = False
        qtxtFederalTo1.Location = New System.Drawing.Point(184, 385)
        qtxtFederalTo1.MaxLength = 8
        qtxtFederalTo1.MoneyPrecision = 2
        qtxtFederalTo1.Name = "qtxtFederalTo1"
        qtxtFederalTo1.Size = New System.Drawing.Size(54, 20)
        qtxtFederalTo1.StripTabsAndNewlinesFromClipboardText = True
        qtxtFederalTo1.StripTabsFromClipboardText = True
        qtxtFederalTo1.TabIndex = 104
        '
        'Label64
        '
        Label64.AutoSize = True
        Label64.Location = New System.Drawing.Point(176, 388)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(10, 13)
        Label64.TabIndex = 407
        Label64.Text = "-"
        '
        'qtxtFederalFrom1
        '
        qtxtFederalFrom1.AllowNegativeNumbers = False
        qtxtFederalFrom1.AssociateLabel = Nothing
        qtxtFederalFrom1.AssociateLabelAutoSize = False
        qtxtFederalFrom1.AssociateLabelHighlightOnFocus = False
        qtxtFederalFrom1.AssociateLabelPadding = 0
        qtxtFederalFrom1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtFederalFrom1.AssociateLabelText = Nothing
        qtxtFederalFrom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtFederalFrom1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtFederalFrom1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtFederalFrom1.ChangeBackColorOnFocus = True
        qtxtFederalFrom1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtFederalFrom1.Editable = True
        qtxtFederalFrom1.EnforceLowerCase = False
        qtxtFederalFrom1.EnforceNormalCase = False
        qtxtFederalFrom1.EnforceUpperCase = False
        qtxtFederalFrom1.HasAssociateLabel = False
        qtxtFederalFrom1.Location = New System.Drawing.Point(124, 385)
        qtxtFederalFrom1.MaxLength = 8
        qtxtFederalFrom1.MoneyPrecision = 2
        qtxtFederalFrom1.Name = "qtxtFederalFrom1"
        qtxtFederalFrom1.Size = New System.Drawing.Size(54, 20)
        qtxtFederalFrom1.StripTabsAndNewlinesFromClipboardText = True
        qtxtFederalFrom1.StripTabsFromClipboardText = True
        qtxtFederalFrom1.TabIndex = 103
        '
        'qtxtStateTo8
        '
        qtxtStateTo8.AllowNegativeNumbers = False
        qtxtStateTo8.AssociateLabel = Nothing
        qtxtStateTo8.AssociateLabelAutoSize = False
        qtxtStateTo8.AssociateLabelHighlightOnFocus = False
        qtxtStateTo8.AssociateLabelPadding = 0
        qtxtStateTo8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtStateTo8.AssociateLabelText = Nothing
        qtxtStateTo8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateTo8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateTo8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtStateTo8.ChangeBackColorOnFocus = True
        qtxtStateTo8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtStateTo8.Editable = True
        qtxtStateTo8.EnforceLowerCase = False
        qtxtStateTo8.EnforceNormalCase = False
        qtxtStateTo8.EnforceUpperCase = False
        qtxtStateTo8.HasAssociateLabel = False
        qtxtStateTo8.Location = New System.Drawing.Point(544, 359)
        qtxtStateTo8.MaxLength = 8
        qtxtStateTo8.MoneyPrecision = 2
        qtxtStateTo8.Name = "qtxtStateTo8"
        qtxtStateTo8.Size = New System.Drawing.Size(54, 20)
        qtxtStateTo8.StripTabsAndNewlinesFromClipboardText = True
        qtxtStateTo8.StripTabsFromClipboardText = True
        qtxtStateTo8.TabIndex = 102
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.Location = New System.Drawing.Point(536, 362)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(10, 13)
        Label47.TabIndex = 404
        Label47.Text = "-"
        '
        'qtxtStateFrom8
        '
        qtxtStateFrom8.AllowNegativeNumbers = False
        qtxtStateFrom8.AssociateLabel = Nothing
        qtxtStateFrom8.AssociateLabelAutoSize = False
        qtxtStateFrom8.AssociateLabelHighlightOnFocus = False
        qtxtStateFrom8.AssociateLabelPadding = 0
        qtxtStateFrom8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtStateFrom8.AssociateLabelText = Nothing
        qtxtStateFrom8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateFrom8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateFrom8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtStateFrom8.ChangeBackColorOnFocus = True
        qtxtStateFrom8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtStateFrom8.Editable = True
        qtxtStateFrom8.EnforceLowerCase = False
        qtxtStateFrom8.EnforceNormalCase = False
        qtxtStateFrom8.EnforceUpperCase = False
        qtxtStateFrom8.HasAssociateLabel = False
        qtxtStateFrom8.Location = New System.Drawing.Point(484, 359)
        qtxtStateFrom8.MaxLength = 8
        qtxtStateFrom8.MoneyPrecision = 2
        qtxtStateFrom8.Name = "qtxtStateFrom8"
        qtxtStateFrom8.Size = New System.Drawing.Size(54, 20)
        qtxtStateFrom8.StripTabsAndNewlinesFromClipboardText = True
        qtxtStateFrom8.StripTabsFromClipboardText = True
        qtxtStateFrom8.TabIndex = 101
        '
        'qtxtStateTo7
        '
        qtxtStateTo7.AllowNegativeNumbers = False
        qtxtStateTo7.AssociateLabel = Nothing
        qtxtStateTo7.AssociateLabelAutoSize = False
        qtxtStateTo7.AssociateLabelHighlightOnFocus = False
        qtxtStateTo7.AssociateLabelPadding = 0
        qtxtStateTo7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtStateTo7.AssociateLabelText = Nothing
        qtxtStateTo7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateTo7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateTo7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtStateTo7.ChangeBackColorOnFocus = True
        qtxtStateTo7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtStateTo7.Editable = True
        qtxtStateTo7.EnforceLowerCase = False
        qtxtStateTo7.EnforceNormalCase = False
        qtxtStateTo7.EnforceUpperCase = False
        qtxtStateTo7.HasAssociateLabel = False
        qtxtStateTo7.Location = New System.Drawing.Point(424, 359)
        qtxtStateTo7.MaxLength = 8
        qtxtStateTo7.MoneyPrecision = 2
        qtxtStateTo7.Name = "qtxtStateTo7"
        qtxtStateTo7.Size = New System.Drawing.Size(54, 20)
        qtxtStateTo7.StripTabsAndNewlinesFromClipboardText = True
        qtxtStateTo7.StripTabsFromClipboardText = True
        qtxtStateTo7.TabIndex = 100
        '
        'Label48
        '
        Label48.AutoSize = True
        Label48.Location = New System.Drawing.Point(416, 362)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(10, 13)
        Label48.TabIndex = 401
        Label48.Text = "-"
        '
        'qtxtStateFrom7
        '
        qtxtStateFrom7.AllowNegativeNumbers = False
        qtxtStateFrom7.AssociateLabel = Nothing
        qtxtStateFrom7.AssociateLabelAutoSize = False
        qtxtStateFrom7.AssociateLabelHighlightOnFocus = False
        qtxtStateFrom7.AssociateLabelPadding = 0
        qtxtStateFrom7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtStateFrom7.AssociateLabelText = Nothing
        qtxtStateFrom7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateFrom7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateFrom7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtStateFrom7.ChangeBackColorOnFocus = True
        qtxtStateFrom7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtStateFrom7.Editable = True
        qtxtStateFrom7.EnforceLowerCase = False
        qtxtStateFrom7.EnforceNormalCase = False
        qtxtStateFrom7.EnforceUpperCase = False
        qtxtStateFrom7.HasAssociateLabel = False
        qtxtStateFrom7.Location = New System.Drawing.Point(364, 359)
        qtxtStateFrom7.MaxLength = 8
        qtxtStateFrom7.MoneyPrecision = 2
        qtxtStateFrom7.Name = "qtxtStateFrom7"
        qtxtStateFrom7.Size = New System.Drawing.Size(54, 20)
        qtxtStateFrom7.StripTabsAndNewlinesFromClipboardText = True
        qtxtStateFrom7.StripTabsFromClipboardText = True
        qtxtStateFrom7.TabIndex = 99
        '
        'qtxtStateTo6
        '
        qtxtStateTo6.AllowNegativeNumbers = False
        qtxtStateTo6.AssociateLabel = Nothing
        qtxtStateTo6.AssociateLabelAutoSize = False
        qtxtStateTo6.AssociateLabelHighlightOnFocus = False
        qtxtStateTo6.AssociateLabelPadding = 0
        qtxtStateTo6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtStateTo6.AssociateLabelText = Nothing
        qtxtStateTo6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateTo6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateTo6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtStateTo6.ChangeBackColorOnFocus = True
        qtxtStateTo6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtStateTo6.Editable = True
        qtxtStateTo6.EnforceLowerCase = False
        qtxtStateTo6.EnforceNormalCase = False
        qtxtStateTo6.EnforceUpperCase = False
        qtxtStateTo6.HasAssociateLabel = False
        qtxtStateTo6.Location = New System.Drawing.Point(304, 359)
        qtxtStateTo6.MaxLength = 8
        qtxtStateTo6.MoneyPrecision = 2
        qtxtStateTo6.Name = "qtxtStateTo6"
        qtxtStateTo6.Size = New System.Drawing.Size(54, 20)
        qtxtStateTo6.StripTabsAndNewlinesFromClipboardText = True
        qtxtStateTo6.StripTabsFromClipboardText = True
        qtxtStateTo6.TabIndex = 98
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.Location = New System.Drawing.Point(296, 362)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(10, 13)
        Label49.TabIndex = 398
        Label49.Text = "-"
        '
        'qtxtStateFrom6
        '
        qtxtStateFrom6.AllowNegativeNumbers = False
        qtxtStateFrom6.AssociateLabel = Nothing
        qtxtStateFrom6.AssociateLabelAutoSize = False
        qtxtStateFrom6.AssociateLabelHighlightOnFocus = False
        qtxtStateFrom6.AssociateLabelPadding = 0
        qtxtStateFrom6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtStateFrom6.AssociateLabelText = Nothing
        qtxtStateFrom6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateFrom6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateFrom6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtStateFrom6.ChangeBackColorOnFocus = True
        qtxtStateFrom6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtStateFrom6.Editable = True
        qtxtStateFrom6.EnforceLowerCase = False
        qtxtStateFrom6.EnforceNormalCase = False
        qtxtStateFrom6.EnforceUpperCase = False
        qtxtStateFrom6.HasAssociateLabel = False
        qtxtStateFrom6.Location = New System.Drawing.Point(244, 359)
        qtxtStateFrom6.MaxLength = 8
        qtxtStateFrom6.MoneyPrecision = 2
        qtxtStateFrom6.Name = "qtxtStateFrom6"
        qtxtStateFrom6.Size = New System.Drawing.Size(54, 20)
        qtxtStateFrom6.StripTabsAndNewlinesFromClipboardText = True
        qtxtStateFrom6.StripTabsFromClipboardText = True
        qtxtStateFrom6.TabIndex = 97
        '
        'qtxtStateTo5
        '
        qtxtStateTo5.AllowNegativeNumbers = False
        qtxtStateTo5.AssociateLabel = Nothing
        qtxtStateTo5.AssociateLabelAutoSize = False
        qtxtStateTo5.AssociateLabelHighlightOnFocus = False
        qtxtStateTo5.AssociateLabelPadding = 0
        qtxtStateTo5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtStateTo5.AssociateLabelText = Nothing
        qtxtStateTo5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateTo5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateTo5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtStateTo5.ChangeBackColorOnFocus = True
        qtxtStateTo5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtStateTo5.Editable = True
        qtxtStateTo5.EnforceLowerCase = False
        qtxtStateTo5.EnforceNormalCase = False
        qtxtStateTo5.EnforceUpperCase = False
        qtxtStateTo5.HasAssociateLabel = False
        qtxtStateTo5.Location = New System.Drawing.Point(184, 359)
        qtxtStateTo5.MaxLength = 8
        qtxtStateTo5.MoneyPrecision = 2
        qtxtStateTo5.Name = "qtxtStateTo5"
        qtxtStateTo5.Size = New System.Drawing.Size(54, 20)
        qtxtStateTo5.StripTabsAndNewlinesFromClipboardText = True
        qtxtStateTo5.StripTabsFromClipboardText = True
        qtxtStateTo5.TabIndex = 96
        '
        'Label50
        '
        Label50.AutoSize = True
        Label50.Location = New System.Drawing.Point(176, 362)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(10, 13)
        Label50.TabIndex = 395
        Label50.Text = "-"
        '
        'qtxtStateFrom5
        '
        qtxtStateFrom5.AllowNegativeNumbers = False
        qtxtStateFrom5.AssociateLabel = Nothing
        qtxtStateFrom5.AssociateLabelAutoSize = False
        qtxtStateFrom5.AssociateLabelHighlightOnFocus = False
        qtxtStateFrom5.AssociateLabelPadding = 0
        qtxtStateFrom5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtStateFrom5.AssociateLabelText = Nothing
        qtxtStateFrom5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateFrom5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateFrom5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtStateFrom5.ChangeBackColorOnFocus = True
        qtxtStateFrom5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtStateFrom5.Editable = True
        qtxtStateFrom5.EnforceLowerCase = False
        qtxtStateFrom5.EnforceNormalCase = False
        qtxtStateFrom5.EnforceUpperCase = False
        qtxtStateFrom5.HasAssociateLabel = False
        qtxtStateFrom5.Location = New System.Drawing.Point(124, 359)
        qtxtStateFrom5.MaxLength = 8
        qtxtStateFrom5.MoneyPrecision = 2
        qtxtStateFrom5.Name = "qtxtStateFrom5"
        qtxtStateFrom5.Size = New System.Drawing.Size(54, 20)
        qtxtStateFrom5.StripTabsAndNewlinesFromClipboardText = True
        qtxtStateFrom5.StripTabsFromClipboardText = True
        qtxtStateFrom5.TabIndex = 95
        '
        'qtxtStateTo4
        '
        qtxtStateTo4.AllowNegativeNumbers = False
        qtxtStateTo4.AssociateLabel = Nothing
        qtxtStateTo4.AssociateLabelAutoSize = False
        qtxtStateTo4.AssociateLabelHighlightOnFocus = False
        qtxtStateTo4.AssociateLabelPadding = 0
        qtxtStateTo4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtStateTo4.AssociateLabelText = Nothing
        qtxtStateTo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateTo4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateTo4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtStateTo4.ChangeBackColorOnFocus = True
        qtxtStateTo4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtStateTo4.Editable = True
        qtxtStateTo4.EnforceLowerCase = False
        qtxtStateTo4.EnforceNormalCase = False
        qtxtStateTo4.EnforceUpperCase = False
        qtxtStateTo4.HasAssociateLabel = False
        qtxtStateTo4.Location = New System.Drawing.Point(544, 333)
        qtxtStateTo4.MaxLength = 8
        qtxtStateTo4.MoneyPrecision = 2
        qtxtStateTo4.Name = "qtxtStateTo4"
        qtxtStateTo4.Size = New System.Drawing.Size(54, 20)
        qtxtStateTo4.StripTabsAndNewlinesFromClipboardText = True
        qtxtStateTo4.StripTabsFromClipboardText = True
        qtxtStateTo4.TabIndex = 94
        '
        'Label51
        '
        Label51.AutoSize = True
        Label51.Location = New System.Drawing.Point(536, 336)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(10, 13)
        Label51.TabIndex = 392
        Label51.Text = "-"
        '
        'qtxtStateFrom4
        '
        qtxtStateFrom4.AllowNegativeNumbers = False
        qtxtStateFrom4.AssociateLabel = Nothing
        qtxtStateFrom4.AssociateLabelAutoSize = False
        qtxtStateFrom4.AssociateLabelHighlightOnFocus = False
        qtxtStateFrom4.AssociateLabelPadding = 0
        qtxtStateFrom4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtStateFrom4.AssociateLabelText = Nothing
        qtxtStateFrom4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateFrom4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateFrom4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtStateFrom4.ChangeBackColorOnFocus = True
        qtxtStateFrom4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtStateFrom4.Editable = True
        qtxtStateFrom4.EnforceLowerCase = False
        qtxtStateFrom4.EnforceNormalCase = False
        qtxtStateFrom4.EnforceUpperCase = False
        qtxtStateFrom4.HasAssociateLabel = False
        qtxtStateFrom4.Location = New System.Drawing.Point(484, 333)
        qtxtStateFrom4.MaxLength = 8
        qtxtStateFrom4.MoneyPrecision = 2
        qtxtStateFrom4.Name = "qtxtStateFrom4"
        qtxtStateFrom4.Size = New System.Drawing.Size(54, 20)
        qtxtStateFrom4.StripTabsAndNewlinesFromClipboardText = True
        qtxtStateFrom4.StripTabsFromClipboardText = True
        qtxtStateFrom4.TabIndex = 93
        '
        'qtxtStateTo3
        '
        qtxtStateTo3.AllowNegativeNumbers = False
        qtxtStateTo3.AssociateLabel = Nothing
        qtxtStateTo3.AssociateLabelAutoSize = False
        qtxtStateTo3.AssociateLabelHighlightOnFocus = False
        qtxtStateTo3.AssociateLabelPadding = 0
        qtxtStateTo3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtStateTo3.AssociateLabelText = Nothing
        qtxtStateTo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateTo3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateTo3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtStateTo3.ChangeBackColorOnFocus = True
        qtxtStateTo3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtStateTo3.Editable = True
        qtxtStateTo3.EnforceLowerCase = False
        qtxtStateTo3.EnforceNormalCase = False
        qtxtStateTo3.EnforceUpperCase = False
        qtxtStateTo3.HasAssociateLabel = False
        qtxtStateTo3.Location = New System.Drawing.Point(424, 333)
        qtxtStateTo3.MaxLength = 8
        qtxtStateTo3.MoneyPrecision = 2
        qtxtStateTo3.Name = "qtxtStateTo3"
        qtxtStateTo3.Size = New System.Drawing.Size(54, 20)
        qtxtStateTo3.StripTabsAndNewlinesFromClipboardText = True
        qtxtStateTo3.StripTabsFromClipboardText = True
        qtxtStateTo3.TabIndex = 92
        '
        'Label52
        '
        Label52.AutoSize = True
        Label52.Location = New System.Drawing.Point(416, 336)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(10, 13)
        Label52.TabIndex = 389
        Label52.Text = "-"
        '
        'qtxtStateFrom3
        '
        qtxtStateFrom3.AllowNegativeNumbers = False
        qtxtStateFrom3.AssociateLabel = Nothing
        qtxtStateFrom3.AssociateLabelAutoSize = False
        qtxtStateFrom3.AssociateLabelHighlightOnFocus = False
        qtxtStateFrom3.AssociateLabelPadding = 0
        qtxtStateFrom3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtStateFrom3.AssociateLabelText = Nothing
        qtxtStateFrom3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateFrom3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateFrom3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtStateFrom3.ChangeBackColorOnFocus = True
        qtxtStateFrom3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtStateFrom3.Editable = True
        qtxtStateFrom3.EnforceLowerCase = False
        qtxtStateFrom3.EnforceNormalCase = False
        qtxtStateFrom3.EnforceUpperCase = False
        qtxtStateFrom3.HasAssociateLabel = False
        qtxtStateFrom3.Location = New System.Drawing.Point(364, 333)
        qtxtStateFrom3.MaxLength = 8
        qtxtStateFrom3.MoneyPrecision = 2
        qtxtStateFrom3.Name = "qtxtStateFrom3"
        qtxtStateFrom3.Size = New System.Drawing.Size(54, 20)
        qtxtStateFrom3.StripTabsAndNewlinesFromClipboardText = True
        qtxtStateFrom3.StripTabsFromClipboardText = True
        qtxtStateFrom3.TabIndex = 91
        '
        'qtxtStateTo2
        '
        qtxtStateTo2.AllowNegativeNumbers = False
        qtxtStateTo2.AssociateLabel = Nothing
        qtxtStateTo2.AssociateLabelAutoSize = False
        qtxtStateTo2.AssociateLabelHighlightOnFocus = False
        qtxtStateTo2.AssociateLabelPadding = 0
        qtxtStateTo2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtStateTo2.AssociateLabelText = Nothing
        qtxtStateTo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateTo2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateTo2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtStateTo2.ChangeBackColorOnFocus = True
        qtxtStateTo2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtStateTo2.Editable = True
        qtxtStateTo2.EnforceLowerCase = False
        qtxtStateTo2.EnforceNormalCase = False
        qtxtStateTo2.EnforceUpperCase = False
        qtxtStateTo2.HasAssociateLabel = False
        qtxtStateTo2.Location = New System.Drawing.Point(304, 333)
        qtxtStateTo2.MaxLength = 8
        qtxtStateTo2.MoneyPrecision = 2
        qtxtStateTo2.Name = "qtxtStateTo2"
        qtxtStateTo2.Size = New System.Drawing.Size(54, 20)
        qtxtStateTo2.StripTabsAndNewlinesFromClipboardText = True
        qtxtStateTo2.StripTabsFromClipboardText = True
        qtxtStateTo2.TabIndex = 90
        '
        'Label53
        '
        Label53.AutoSize = True
        Label53.Location = New System.Drawing.Point(296, 336)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(10, 13)
        Label53.TabIndex = 386
        Label53.Text = "-"
        '
        'qtxtStateFrom2
        '
        qtxtStateFrom2.AllowNegativeNumbers = False
        qtxtStateFrom2.AssociateLabel = Nothing
        qtxtStateFrom2.AssociateLabelAutoSize = False
        qtxtStateFrom2.AssociateLabelHighlightOnFocus = False
        qtxtStateFrom2.AssociateLabelPadding = 0
        qtxtStateFrom2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtStateFrom2.AssociateLabelText = Nothing
        qtxtStateFrom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateFrom2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateFrom2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtStateFrom2.ChangeBackColorOnFocus = True
        qtxtStateFrom2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtStateFrom2.Editable = True
        qtxtStateFrom2.EnforceLowerCase = False
        qtxtStateFrom2.EnforceNormalCase = False
        qtxtStateFrom2.EnforceUpperCase = False
        qtxtStateFrom2.HasAssociateLabel = False
        qtxtStateFrom2.Location = New System.Drawing.Point(244, 333)
        qtxtStateFrom2.MaxLength = 8
        qtxtStateFrom2.MoneyPrecision = 2
        qtxtStateFrom2.Name = "qtxtStateFrom2"
        qtxtStateFrom2.Size = New System.Drawing.Size(54, 20)
        qtxtStateFrom2.StripTabsAndNewlinesFromClipboardText = True
        qtxtStateFrom2.StripTabsFromClipboardText = True
        qtxtStateFrom2.TabIndex = 89
        '
        'Label54
        '
        Label54.AutoSize = True
        Label54.Location = New System.Drawing.Point(60, 336)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(58, 13)
        Label54.TabIndex = 384
        Label54.Text = "Proj/State:"
        '
        'qtxtStateTo1
        '
        qtxtStateTo1.AllowNegativeNumbers = False
        qtxtStateTo1.AssociateLabel = Nothing
        qtxtStateTo1.AssociateLabelAutoSize = False
        qtxtStateTo1.AssociateLabelHighlightOnFocus = False
        qtxtStateTo1.AssociateLabelPadding = 0
        qtxtStateTo1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtStateTo1.AssociateLabelText = Nothing
        qtxtStateTo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateTo1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateTo1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtStateTo1.ChangeBackColorOnFocus = True
        qtxtStateTo1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtStateTo1.Editable = True
        qtxtStateTo1.EnforceLowerCase = False
        qtxtStateTo1.EnforceNormalCase = False
        qtxtStateTo1.EnforceUpperCase = False
        qtxtStateTo1.HasAssociateLabel = False
        qtxtStateTo1.Location = New System.Drawing.Point(184, 333)
        qtxtStateTo1.MaxLength = 8
        qtxtStateTo1.MoneyPrecision = 2
        qtxtStateTo1.Name = "qtxtStateTo1"
        qtxtStateTo1.Size = New System.Drawing.Size(54, 20)
        qtxtStateTo1.StripTabsAndNewlinesFromClipboardText = True
        qtxtStateTo1.StripTabsFromClipboardText = True
        qtxtStateTo1.TabIndex = 88
        '
        'Label55
        '
        Label55.AutoSize = True
        Label55.Location = New System.Drawing.Point(176, 336)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(10, 13)
        Label55.TabIndex = 382
        Label55.Text = "-"
        '
        'qtxtStateFrom1
        '
        qtxtStateFrom1.AllowNegativeNumbers = False
        qtxtStateFrom1.AssociateLabel = Nothing
        qtxtStateFrom1.AssociateLabelAutoSize = False
        qtxtStateFrom1.AssociateLabelHighlightOnFocus = False
        qtxtStateFrom1.AssociateLabelPadding = 0
        qtxtStateFrom1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtStateFrom1.AssociateLabelText = Nothing
        qtxtStateFrom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateFrom1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtStateFrom1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtStateFrom1.ChangeBackColorOnFocus = True
        qtxtStateFrom1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtStateFrom1.Editable = True
        qtxtStateFrom1.EnforceLowerCase = False
        qtxtStateFrom1.EnforceNormalCase = False
        qtxtStateFrom1.EnforceUpperCase = False
        qtxtStateFrom1.HasAssociateLabel = False
        qtxtStateFrom1.Location = New System.Drawing.Point(124, 333)
        qtxtStateFrom1.MaxLength = 8
        qtxtStateFrom1.MoneyPrecision = 2
        qtxtStateFrom1.Name = "qtxtStateFrom1"
        qtxtStateFrom1.Size = New System.Drawing.Size(54, 20)
        qtxtStateFrom1.StripTabsAndNewlinesFromClipboardText = True
        qtxtStateFrom1.StripTabsFromClipboardText = True
        qtxtStateFrom1.TabIndex = 87
        '
        'qtxtLocalTo8
        '
        qtxtLocalTo8.AllowNegativeNumbers = False
        qtxtLocalTo8.AssociateLabel = Nothing
        qtxtLocalTo8.AssociateLabelAutoSize = False
        qtxtLocalTo8.AssociateLabelHighlightOnFocus = False
        qtxtLocalTo8.AssociateLabelPadding = 0
        qtxtLocalTo8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtLocalTo8.AssociateLabelText = Nothing
        qtxtLocalTo8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtLocalTo8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtLocalTo8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtLocalTo8.ChangeBackColorOnFocus = True
        qtxtLocalTo8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtLocalTo8.Editable = True
        qtxtLocalTo8.EnforceLowerCase = False
        qtxtLocalTo8.EnforceNormalCase = False
        qtxtLocalTo8.EnforceUpperCase = False
        qtxtLocalTo8.HasAssociateLabel = False
        qtxtLocalTo8.Location = New System.Drawing.Point(544, 307)
        qtxtLocalTo8.MaxLength = 8
        qtxtLocalTo8.MoneyPrecision = 2
        qtxtLocalTo8.Name = "qtxtLocalTo8"
        qtxtLocalTo8.Size = New System.Drawing.Size(54, 20)
        qtxtLocalTo8.StripTabsAndNewlinesFromClipboardText = True
        qtxtLocalTo8.StripTabsFromClipboardText = True
        qtxtLocalTo8.TabIndex = 86
        '
        'Label43
        '
        Label43.AutoSize = True
        Label43.Location = New System.Drawing.Point(536, 310)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(10, 13)
        Label43.TabIndex = 379
        Label43.Text = "-"
        '
        'qtxtLocalFrom8
        '
        qtxtLocalFrom8.AllowNegativeNumbers = False
        qtxtLocalFrom8.AssociateLabel = Nothing
        qtxtLocalFrom8.AssociateLabelAutoSize = False
        qtxtLocalFrom8.AssociateLabelHighlightOnFocus = False
        qtxtLocalFrom8.AssociateLabelPadding = 0
        qtxtLocalFrom8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtLocalFrom8.AssociateLabelText = Nothing
        qtxtLocalFrom8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtLocalFrom8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtLocalFrom8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtLocalFrom8.ChangeBackColorOnFocus = True
        qtxtLocalFrom8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtLocalFrom8.Editable = True
        qtxtLocalFrom8.EnforceLowerCase = False
        qtxtLocalFrom8.EnforceNormalCase = False
        qtxtLocalFrom8.EnforceUpperCase = False
        qtxtLocalFrom8.HasAssociateLabel = False
        qtxtLocalFrom8.Location = New System.Drawing.Point(484, 307)
        qtxtLocalFrom8.MaxLength = 8
        qtxtLocalFrom8.MoneyPrecision = 2
        qtxtLocalFrom8.Name = "qtxtLocalFrom8"
        qtxtLocalFrom8.Size = New System.Drawing.Size(54, 20)
        qtxtLocalFrom8.StripTabsAndNewlinesFromClipboardText = True
        qtxtLocalFrom8.StripTabsFromClipboardText = True
        qtxtLocalFrom8.TabIndex = 85
        '
        'qtxtLocalTo7
        '
        qtxtLocalTo7.AllowNegativeNumbers = False
        qtxtLocalTo7.AssociateLabel = Nothing
        qtxtLocalTo7.AssociateLabelAutoSize = False
        qtxtLocalTo7.AssociateLabelHighlightOnFocus = False
        qtxtLocalTo7.AssociateLabelPadding = 0
        qtxtLocalTo7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtLocalTo7.AssociateLabelText = Nothing
        qtxtLocalTo7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtLocalTo7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtLocalTo7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtLocalTo7.ChangeBackColorOnFocus = True
        qtxtLocalTo7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtLocalTo7.Editable = True
        qtxtLocalTo7.EnforceLowerCase = False
        qtxtLocalTo7.EnforceNormalCase = False
        qtxtLocalTo7.EnforceUpperCase = False
        qtxtLocalTo7.HasAssociateLabel = False
        qtxtLocalTo7.Location = New System.Drawing.Point(424, 307)
        qtxtLocalTo7.MaxLength = 8
        qtxtLocalTo7.MoneyPrecision = 2
        qtxtLocalTo7.Name = "qtxtLocalTo7"
        qtxtLocalTo7.Size = New System.Drawing.Size(54, 20)
        qtxtLocalTo7.StripTabsAndNewlinesFromClipboardText = True
        qtxtLocalTo7.StripTabsFromClipboardText = True
        qtxtLocalTo7.TabIndex = 84
        '
        'Label44
        '
        Label44.AutoSize = True
        Label44.Location = New System.Drawing.Point(416, 310)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(10, 13)
        Label44.TabIndex = 376
        Label44.Text = "-"
        '
        'qtxtLocalFrom7
        '
        qtxtLocalFrom7.AllowNegativeNumbers = False
        qtxtLocalFrom7.AssociateLabel = Nothing
        qtxtLocalFrom7.AssociateLabelAutoSize = False
        qtxtLocalFrom7.AssociateLabelHighlightOnFocus = False
        qtxtLocalFrom7.AssociateLabelPadding = 0
        qtxtLocalFrom7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtLocalFrom7.AssociateLabelText = Nothing
        qtxtLocalFrom7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtLocalFrom7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtLocalFrom7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtLocalFrom7.ChangeBackColorOnFocus = True
        qtxtLocalFrom7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtLocalFrom7.Editable = True
        qtxtLocalFrom7.EnforceLowerCase = False
        qtxtLocalFrom7.EnforceNormalCase = False
        qtxtLocalFrom7.EnforceUpperCase = False
        qtxtLocalFrom7.HasAssociateLabel = False
        qtxtLocalFrom7.Location = New System.Drawing.Point(364, 307)
        qtxtLocalFrom7.MaxLength = 8
        qtxtLocalFrom7.MoneyPrecision = 2
        qtxtLocalFrom7.Name = "qtxtLocalFrom7"
        qtxtLocalFrom7.Size = New System.Drawing.Size(54, 20)
        qtxtLocalFrom7.StripTabsAndNewlinesFromClipboardText = True
        qtxtLocalFrom7.StripTabsFromClipboardText = True
        qtxtLocalFrom7.TabIndex = 83
        '
        'qtxtLocalTo6
        '
        qtxtLocalTo6.AllowNegativeNumbers = False
        qtxtLocalTo6.AssociateLabel = Nothing
        qtxtLocalTo6.AssociateLabelAutoSize = False
        qtxtLocalTo6.AssociateLabelHighlightOnFocus = False
        qtxtLocalTo6.AssociateLabelPadding = 0
        qtxtLocalTo6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtLocalTo6.AssociateLabelText = Nothing
        qtxtLocalTo6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtLocalTo6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtLocalTo6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtLocalTo6.ChangeBackColorOnFocus = True
        qtxtLocalTo6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtLocalTo6.Editable = True
        qtxtLocalTo6.EnforceLowerCase = False
        qtxtLocalTo6.EnforceNormalCase = False
        qtxtLocalTo6.EnforceUpperCase = False
        qtxtLocalTo6.HasAssociateLabel = False
        qtxtLocalTo6.Location = New System.Drawing.Point(304, 307)
        qtxtLocalTo6.MaxLength = 8
        qtxtLocalTo6.MoneyPrecision = 2
        qtxtLocalTo6.Name = "qtxtLocalTo6"
        qtxtLocalTo6.Size = New System.Drawing.Size(54, 20)
        qtxtLocalTo6.StripTabsAndNewlinesFromClipboardText = True
        qtxtLocalTo6.StripTabsFromClipboardText = True
        qtxtLocalTo6.TabIndex = 82
        '
        'Label45
        '
        Label45.AutoSize = True
        Label45.Location = New System.Drawing.Point(296, 310)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(10, 13)
        Label45.TabIndex = 373
        Label45.Text = "-"
        '
        'qtxtLocalFrom6
        '
        qtxtLocalFrom6.AllowNegativeNumbers = False
        qtxtLocalFrom6.AssociateLabel = Nothing
        qtxtLocalFrom6.AssociateLabelAutoSize = False
        qtxtLocalFrom6.AssociateLabelHighlightOnFocus = False
        qtxtLocalFrom6.AssociateLabelPadding = 0
        qtxtLocalFrom6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtLocalFrom6.AssociateLabelText = Nothing
        qtxtLocalFrom6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtLocalFrom6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtLocalFrom6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtLocalFrom6.ChangeBackColorOnFocus = True
        qtxtLocalFrom6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtLocalFrom6.Editable = True
        qtxtLocalFrom6.EnforceLowerCase = False
        qtxtLocalFrom6.EnforceNormalCase = False
        qtxtLocalFrom6.EnforceUpperCase = False
        qtxtLocalFrom6.HasAssociateLabel = False
        qtxtLocalFrom6.Location = New System.Drawing.Point(244, 307)
        qtxtLocalFrom6.MaxLength = 8
        qtxtLocalFrom6.MoneyPrecision = 2
        qtxtLocalFrom6.Name = "qtxtLocalFrom6"
        qtxtLocalFrom6.Size = New System.Drawing.Size(54, 20)
        qtxtLocalFrom6.StripTabsAndNewlinesFromClipboardText = True
        qtxtLocalFrom6.StripTabsFromClipboardText = True
        qtxtLocalFrom6.TabIndex = 81
        '
        'qtxtLocalTo5
        '
        qtxtLocalTo5.AllowNegativeNumbers = False
        qtxtLocalTo5.AssociateLabel = Nothing
        qtxtLocalTo5.AssociateLabelAutoSize = False
        qtxtLocalTo5.AssociateLabelHighlightOnFocus = False
        qtxtLocalTo5.AssociateLabelPadding = 0
        qtxtLocalTo5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtLocalTo5.AssociateLabelText = Nothing
        qtxtLocalTo5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtLocalTo5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtLocalTo5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtLocalTo5.ChangeBackColorOnFocus = True
        qtxtLocalTo5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtLocalTo5.Editable = True
        qtxtLocalTo5.EnforceLowerCase = False
        qtxtLocalTo5.EnforceNormalCase = False
        qtxtLocalTo5.EnforceUpperCase = False
        qtxtLocalTo5.HasAssociateLabel = False
        qtxtLocalTo5.Location = New System.Drawing.Point(184, 307)
        qtxtLocalTo5.MaxLength = 8
        qtxtLocalTo5.MoneyPrecision = 2
        qtxtLocalTo5.Name = "qtxtLocalTo5"
        qtxtLocalTo5.Size = New System.Drawing.Size(54, 20)
        qtxtLocalTo5.StripTabsAndNewlinesFromClipboardText = True
        qtxtLocalTo5.StripTabsFromClipboardText = True
        qtxtLocalTo5.TabIndex = 80
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.Location = New System.Drawing.Point(176, 310)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(10, 13)
        Label46.TabIndex = 370
        Label46.Text = "-"
        '
        'qtxtLocalFrom5
        '
        qtxtLocalFrom5.AllowNegativeNumbers = False
        qtxtLocalFrom5.AssociateLabel = Nothing
        qtxtLocalFrom5.AssociateLabelAutoSize = False
        qtxtLocalFrom5.AssociateLabelHighlightOnFocus = False
        qtxtLocalFrom5.AssociateLabelPadding = 0
        qtxtLocalFrom5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtLocalFrom5.AssociateLabelText = Nothing
        qtxtLocalFrom5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtLocalFrom5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtLocalFrom5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtLocalFrom5.ChangeBackColorOnFocus = True
        qtxtLocalFrom5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtLocalFrom5.Editable = True
        qtxtLocalFrom5.EnforceLowerCase = False
        qtxtLocalFrom5.EnforceNormalCase = False
        qtxtLocalFrom5.EnforceUpperCase = False
        qtxtLocalFrom5.HasAssociateLabel = False
        qtxtLocalFrom5.Location = New System.Drawing.Point(124, 307)
        qtxtLocalFrom5.MaxLength = 8
        qtxtLocalFrom5.MoneyPrecision = 2
        qtxtLocalFrom5.Name = "qtxtLocalFrom5"
        qtxtLocalFrom5.Size = New System.Drawing.Size(54, 20)
        qtxtLocalFrom5.StripTabsAndNewlinesFromClipboardText = True
        qtxtLocalFrom5.StripTabsFromClipboardText = True
        qtxtLocalFrom5.TabIndex = 79
        '
        'qtxtLocalTo4
        '
        qtxtLocalTo4.AllowNegativeNumbers = False
        qtxtLocalTo4.AssociateLabel = Nothing
        qtxtLocalTo4.AssociateLabelAutoSize = False
        qtxtLocalTo4.AssociateLabelHighlightOnFocus = False
        qtxtLocalTo4.AssociateLabelPadding = 0
        qtxtLocalTo4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtLocalTo4.AssociateLabelText = Nothing
        qtxtLocalTo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtLocalTo4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtLocalTo4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtLocalTo4.ChangeBackColorOnFocus = True
        qtxtLocalTo4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        qtxtLocalTo4.Editable = True
        qtxtLocalTo4.EnforceLowerCase = False
        qtxtLocalTo4.EnforceNormalCase = False
        qtxtLocalTo4.EnforceUpperCase = False
        qtxtLocalTo4.HasAssociateLabel = False
        qtxtLocalTo4.Location = New System.Drawing.Point(544, 281)
        qtxtLocalTo4.MaxLength = 8
        qtxtLocalTo4.MoneyPrecision = 2
        qtxtLocalTo4.Name = "qtxtLocalTo4"
        qtxtLocalTo4.Size = New System.Drawing.Size(54, 20)
        qtxtLocalTo4.StripTabsAndNewlinesFromClipboardText = True
        qtxtLocalTo4.StripTabsFromClipboardText = True
        qtxtLocalTo4.TabIndex = 78
        '
        'Label42
        '
        Label42.AutoSize = True
        Label42.Location = New System.Drawing.Point(536, 284)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(10, 13)
        Label42.TabIndex = 367
        Label42.Text = "-"
        '
        'qtxtLocalFrom4
        '
        qtxtLocalFrom4.AllowNegativeNumbers = False
        qtxtLocalFrom4.AssociateLabel = Nothing
        qtxtLocalFrom4.AssociateLabelAutoSize = False
        qtxtLocalFrom4.AssociateLabelHighlightOnFocus = False
        qtxtLocalFrom4.AssociateLabelPadding = 0
        qtxtLocalFrom4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftTopAligned
        qtxtLocalFrom4.AssociateLabelText = Nothing
        qtxtLocalFrom4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub

End Class
