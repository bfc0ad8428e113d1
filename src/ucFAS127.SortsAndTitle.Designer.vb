Partial Class ucFAS127
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.qtxtCatFrom7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatFrom7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatFrom7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCatFrom7.ChangeBackColorOnFocus = True
        Me.qtxtCatFrom7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.All
        Me.qtxtCatFrom7.Editable = True
        Me.qtxtCatFrom7.EnforceLowerCase = False
        Me.qtxtCatFrom7.EnforceNormalCase = False
        Me.qtxtCatFrom7.EnforceUpperCase = False
        Me.qtxtCatFrom7.HasAssociateLabel = False
        Me.qtxtCatFrom7.Location = New System.Drawing.Point(550, 157)
        Me.qtxtCatFrom7.MaxLength = 2
        Me.qtxtCatFrom7.MoneyPrecision = 2
        Me.qtxtCatFrom7.Name = "qtxtCatFrom7"
        Me.qtxtCatFrom7.Size = New System.Drawing.Size(29, 20)
        Me.qtxtCatFrom7.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtCatFrom7.StripTabsFromClipboardText = True
        Me.qtxtCatFrom7.TabIndex = 21
        '
        'qtxtCatTo6
        '
        Me.qtxtCatTo6.AllowNegativeNumbers = False
        Me.qtxtCatTo6.AssociateLabel = Nothing
        Me.qtxtCatTo6.AssociateLabelAutoSize = False
        Me.qtxtCatTo6.AssociateLabelHighlightOnFocus = False
        Me.qtxtCatTo6.AssociateLabelPadding = 0
        Me.qtxtCatTo6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Top_Left
        Me.qtxtCatTo6.AssociateLabelText = Nothing
        Me.qtxtCatTo6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatTo6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatTo6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCatTo6.ChangeBackColorOnFocus = True
        Me.qtxtCatTo6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.All
        Me.qtxtCatTo6.Editable = True
        Me.qtxtCatTo6.EnforceLowerCase = False
        Me.qtxtCatTo6.EnforceNormalCase = False
        Me.qtxtCatTo6.EnforceUpperCase = False
        Me.qtxtCatTo6.HasAssociateLabel = False
        Me.qtxtCatTo6.Location = New System.Drawing.Point(515, 157)
        Me.qtxtCatTo6.MaxLength = 2
        Me.qtxtCatTo6.MoneyPrecision = 2
        Me.qtxtCatTo6.Name = "qtxtCatTo6"
        Me.qtxtCatTo6.Size = New System.Drawing.Size(29, 20)
        Me.qtxtCatTo6.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtCatTo6.StripTabsFromClipboardText = True
        Me.qtxtCatTo6.TabIndex = 20
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(506, 160)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(10, 13)
        Me.Label13.TabIndex = 276
        Me.Label13.Text = "-"
        '
        'qtxtCatFrom6
        '
        Me.qtxtCatFrom6.AllowNegativeNumbers = False
        Me.qtxtCatFrom6.AssociateLabel = Nothing
        Me.qtxtCatFrom6.AssociateLabelAutoSize = False
        Me.qtxtCatFrom6.AssociateLabelHighlightOnFocus = False
        Me.qtxtCatFrom6.AssociateLabelPadding = 0
        Me.qtxtCatFrom6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Top_Left
        Me.qtxtCatFrom6.AssociateLabelText = Nothing
        Me.qtxtCatFrom6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatFrom6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatFrom6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCatFrom6.ChangeBackColorOnFocus = True
        Me.qtxtCatFrom6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.All
        Me.qtxtCatFrom6.Editable = True
        Me.qtxtCatFrom6.EnforceLowerCase = False
        Me.qtxtCatFrom6.EnforceNormalCase = False
        Me.qtxtCatFrom6.EnforceUpperCase = False
        Me.qtxtCatFrom6.HasAssociateLabel = False
        Me.qtxtCatFrom6.Location = New System.Drawing.Point(479, 157)
        Me.qtxtCatFrom6.MaxLength = 2
        Me.qtxtCatFrom6.MoneyPrecision = 2
        Me.qtxtCatFrom6.Name = "qtxtCatFrom6"
        Me.qtxtCatFrom6.Size = New System.Drawing.Size(29, 20)
        Me.qtxtCatFrom6.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtCatFrom6.StripTabsFromClipboardText = True
        Me.qtxtCatFrom6.TabIndex = 19
        '
        'qtxtCatTo5
        '
        Me.qtxtCatTo5.AllowNegativeNumbers = False
        Me.qtxtCatTo5.AssociateLabel = Nothing
        Me.qtxtCatTo5.AssociateLabelAutoSize = False
        Me.qtxtCatTo5.AssociateLabelHighlightOnFocus = False
        Me.qtxtCatTo5.AssociateLabelPadding = 0
        Me.qtxtCatTo5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Top_Left
        Me.qtxtCatTo5.AssociateLabelText = Nothing
        Me.qtxtCatTo5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatTo5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatTo5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCatTo5.ChangeBackColorOnFocus = True
        Me.qtxtCatTo5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.All
        Me.qtxtCatTo5.Editable = True
        Me.qtxtCatTo5.EnforceLowerCase = False
        Me.qtxtCatTo5.EnforceNormalCase = False
        Me.qtxtCatTo5.EnforceUpperCase = False
        Me.qtxtCatTo5.HasAssociateLabel = False
        Me.qtxtCatTo5.Location = New System.Drawing.Point(444, 157)
        Me.qtxtCatTo5.MaxLength = 2
        Me.qtxtCatTo5.MoneyPrecision = 2
        Me.qtxtCatTo5.Name = "qtxtCatTo5"
        Me.qtxtCatTo5.Size = New System.Drawing.Size(29, 20)
        Me.qtxtCatTo5.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtCatTo5.StripTabsFromClipboardText = True
        Me.qtxtCatTo5.TabIndex = 18
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(435, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(10, 13)
        Me.Label8.TabIndex = 273
        Me.Label8.Text = "-"
        '
        'qtxtCatFrom5
        '
        Me.qtxtCatFrom5.AllowNegativeNumbers = False
        Me.qtxtCatFrom5.AssociateLabel = Nothing
        Me.qtxtCatFrom5.AssociateLabelAutoSize = False
        Me.qtxtCatFrom5.AssociateLabelHighlightOnFocus = False
        Me.qtxtCatFrom5.AssociateLabelPadding = 0
        Me.qtxtCatFrom5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Top_Left
        Me.qtxtCatFrom5.AssociateLabelText = Nothing
        Me.qtxtCatFrom5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatFrom5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatFrom5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCatFrom5.ChangeBackColorOnFocus = True
        Me.qtxtCatFrom5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.All
        Me.qtxtCatFrom5.Editable = True
        Me.qtxtCatFrom5.EnforceLowerCase = False
        Me.qtxtCatFrom5.EnforceNormalCase = False
        Me.qtxtCatFrom5.EnforceUpperCase = False
        Me.qtxtCatFrom5.HasAssociateLabel = False
        Me.qtxtCatFrom5.Location = New System.Drawing.Point(408, 157)
        Me.qtxtCatFrom5.MaxLength = 2
        Me.qtxtCatFrom5.MoneyPrecision = 2
        Me.qtxtCatFrom5.Name = "qtxtCatFrom5"
        Me.qtxtCatFrom5.Size = New System.Drawing.Size(29, 20)
        Me.qtxtCatFrom5.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtCatFrom5.StripTabsFromClipboardText = True
        Me.qtxtCatFrom5.TabIndex = 17
        '
        'qtxtCatTo4
        '
        Me.qtxtCatTo4.AllowNegativeNumbers = False
        Me.qtxtCatTo4.AssociateLabel = Nothing
        Me.qtxtCatTo4.AssociateLabelAutoSize = False
        Me.qtxtCatTo4.AssociateLabelHighlightOnFocus = False
        Me.qtxtCatTo4.AssociateLabelPadding = 0
        Me.qtxtCatTo4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Top_Left
        Me.qtxtCatTo4.AssociateLabelText = Nothing
        Me.qtxtCatTo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatTo4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatTo4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCatTo4.ChangeBackColorOnFocus = True
        Me.qtxtCatTo4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.All
        Me.qtxtCatTo4.Editable = True
        Me.qtxtCatTo4.EnforceLowerCase = False
        Me.qtxtCatTo4.EnforceNormalCase = False
        Me.qtxtCatTo4.EnforceUpperCase = False
        Me.qtxtCatTo4.HasAssociateLabel = False
        Me.qtxtCatTo4.Location = New System.Drawing.Point(373, 157)
        Me.qtxtCatTo4.MaxLength = 2
        Me.qtxtCatTo4.MoneyPrecision = 2
        Me.qtxtCatTo4.Name = "qtxtCatTo4"
        Me.qtxtCatTo4.Size = New System.Drawing.Size(29, 20)
        Me.qtxtCatTo4.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtCatTo4.StripTabsFromClipboardText = True
        Me.qtxtCatTo4.TabIndex = 16
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(364, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(10, 13)
        Me.Label6.TabIndex = 270
        Me.Label6.Text = "-"
        '
        'qtxtCatFrom4
        '
        Me.qtxtCatFrom4.AllowNegativeNumbers = False
        Me.qtxtCatFrom4.AssociateLabel = Nothing
        Me.qtxtCatFrom4.AssociateLabelAutoSize = False
        Me.qtxtCatFrom4.AssociateLabelHighlightOnFocus = False
        Me.qtxtCatFrom4.AssociateLabelPadding = 0
        Me.qtxtCatFrom4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Top_Left
        Me.qtxtCatFrom4.AssociateLabelText = Nothing
        Me.qtxtCatFrom4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatFrom4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatFrom4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCatFrom4.ChangeBackColorOnFocus = True
        Me.qtxtCatFrom4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.All
        Me.qtxtCatFrom4.Editable = True
        Me.qtxtCatFrom4.EnforceLowerCase = False
        Me.qtxtCatFrom4.EnforceNormalCase = False
        Me.qtxtCatFrom4.EnforceUpperCase = False
        Me.qtxtCatFrom4.HasAssociateLabel = False
        Me.qtxtCatFrom4.Location = New System.Drawing.Point(337, 157)
        Me.qtxtCatFrom4.MaxLength = 2
        Me.qtxtCatFrom4.MoneyPrecision = 2
        Me.qtxtCatFrom4.Name = "qtxtCatFrom4"
        Me.qtxtCatFrom4.Size = New System.Drawing.Size(29, 20)
        Me.qtxtCatFrom4.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtCatFrom4.StripTabsFromClipboardText = True
        Me.qtxtCatFrom4.TabIndex = 15
        '
        'qtxtCatTo3
        '
        Me.qtxtCatTo3.AllowNegativeNumbers = False
        Me.qtxtCatTo3.AssociateLabel = Nothing
        Me.qtxtCatTo3.AssociateLabelAutoSize = False
        Me.qtxtCatTo3.AssociateLabelHighlightOnFocus = False
        Me.qtxtCatTo3.AssociateLabelPadding = 0
        Me.qtxtCatTo3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Top_Left
        Me.qtxtCatTo3.AssociateLabelText = Nothing
        Me.qtxtCatTo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatTo3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatTo3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCatTo3.ChangeBackColorOnFocus = True
        Me.qtxtCatTo3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.All
        Me.qtxtCatTo3.Editable = True
        Me.qtxtCatTo3.EnforceLowerCase = False
        Me.qtxtCatTo3.EnforceNormalCase = False
        Me.qtxtCatTo3.EnforceUpperCase = False
        Me.qtxtCatTo3.HasAssociateLabel = False
        Me.qtxtCatTo3.Location = New System.Drawing.Point(302, 157)
        Me.qtxtCatTo3.MaxLength = 2
        Me.qtxtCatTo3.MoneyPrecision = 2
        Me.qtxtCatTo3.Name = "qtxtCatTo3"
        Me.qtxtCatTo3.Size = New System.Drawing.Size(29, 20)
        Me.qtxtCatTo3.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtCatTo3.StripTabsFromClipboardText = True
        Me.qtxtCatTo3.TabIndex = 14
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(293, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(10, 13)
        Me.Label5.TabIndex = 267
        Me.Label5.Text = "-"
        '
        'qtxtCatFrom3
        '
        Me.qtxtCatFrom3.AllowNegativeNumbers = False
        Me.qtxtCatFrom3.AssociateLabel = Nothing
        Me.qtxtCatFrom3.AssociateLabelAutoSize = False
        Me.qtxtCatFrom3.AssociateLabelHighlightOnFocus = False
        Me.qtxtCatFrom3.AssociateLabelPadding = 0
        Me.qtxtCatFrom3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Top_Left
        Me.qtxtCatFrom3.AssociateLabelText = Nothing
        Me.qtxtCatFrom3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatFrom3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatFrom3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCatFrom3.ChangeBackColorOnFocus = True
        Me.qtxtCatFrom3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.All
        Me.qtxtCatFrom3.Editable = True
        Me.qtxtCatFrom3.EnforceLowerCase = False
        Me.qtxtCatFrom3.EnforceNormalCase = False
        Me.qtxtCatFrom3.EnforceUpperCase = False
        Me.qtxtCatFrom3.HasAssociateLabel = False
        Me.qtxtCatFrom3.Location = New System.Drawing.Point(266, 157)
        Me.qtxtCatFrom3.MaxLength = 2
        Me.qtxtCatFrom3.MoneyPrecision = 2
        Me.qtxtCatFrom3.Name = "qtxtCatFrom3"
        Me.qtxtCatFrom3.Size = New System.Drawing.Size(29, 20)
        Me.qtxtCatFrom3.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtCatFrom3.StripTabsFromClipboardText = True
        Me.qtxtCatFrom3.TabIndex = 13
        '
        'qtxtCatTo2
        '
        Me.qtxtCatTo2.AllowNegativeNumbers = False
        Me.qtxtCatTo2.AssociateLabel = Nothing
        Me.qtxtCatTo2.AssociateLabelAutoSize = False
        Me.qtxtCatTo2.AssociateLabelHighlightOnFocus = False
        Me.qtxtCatTo2.AssociateLabelPadding = 0
        Me.qtxtCatTo2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Top_Left
        Me.qtxtCatTo2.AssociateLabelText = Nothing
        Me.qtxtCatTo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatTo2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatTo2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCatTo2.ChangeBackColorOnFocus = True
        Me.qtxtCatTo2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.All
        Me.qtxtCatTo2.Editable = True
        Me.qtxtCatTo2.EnforceLowerCase = False
        Me.qtxtCatTo2.EnforceNormalCase = False
        Me.qtxtCatTo2.EnforceUpperCase = False
        Me.qtxtCatTo2.HasAssociateLabel = False
        Me.qtxtCatTo2.Location = New System.Drawing.Point(231, 157)
        Me.qtxtCatTo2.MaxLength = 2
        Me.qtxtCatTo2.MoneyPrecision = 2
        Me.qtxtCatTo2.Name = "qtxtCatTo2"
        Me.qtxtCatTo2.Size = New System.Drawing.Size(29, 20)
        Me.qtxtCatTo2.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtCatTo2.StripTabsFromClipboardText = True
        Me.qtxtCatTo2.TabIndex = 12
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(222, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(10, 13)
        Me.Label4.TabIndex = 264
        Me.Label4.Text = "-"
        '
        'qtxtCatFrom2
        '
        Me.qtxtCatFrom2.AllowNegativeNumbers = False
        Me.qtxtCatFrom2.AssociateLabel = Nothing
        Me.qtxtCatFrom2.AssociateLabelAutoSize = False
        Me.qtxtCatFrom2.AssociateLabelHighlightOnFocus = False
        Me.qtxtCatFrom2.AssociateLabelPadding = 0
        Me.qtxtCatFrom2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Top_Left
        Me.qtxtCatFrom2.AssociateLabelText = Nothing
        Me.qtxtCatFrom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatFrom2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatFrom2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCatFrom2.ChangeBackColorOnFocus = True
        Me.qtxtCatFrom2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.All
        Me.qtxtCatFrom2.Editable = True
        Me.qtxtCatFrom2.EnforceLowerCase = False
        Me.qtxtCatFrom2.EnforceNormalCase = False
        Me.qtxtCatFrom2.EnforceUpperCase = False
        Me.qtxtCatFrom2.HasAssociateLabel = False
        Me.qtxtCatFrom2.Location = New System.Drawing.Point(195, 157)
        Me.qtxtCatFrom2.MaxLength = 2
        Me.qtxtCatFrom2.MoneyPrecision = 2
        Me.qtxtCatFrom2.Name = "qtxtCatFrom2"
        Me.qtxtCatFrom2.Size = New System.Drawing.Size(29, 20)
        Me.qtxtCatFrom2.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtCatFrom2.StripTabsFromClipboardText = True
        Me.qtxtCatFrom2.TabIndex = 11
        '
        'qtxtCatTo1
        '
        Me.qtxtCatTo1.AllowNegativeNumbers = False
        Me.qtxtCatTo1.AssociateLabel = Nothing
        Me.qtxtCatTo1.AssociateLabelAutoSize = False
        Me.qtxtCatTo1.AssociateLabelHighlightOnFocus = False
        Me.qtxtCatTo1.AssociateLabelPadding = 0
        Me.qtxtCatTo1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Top_Left
        Me.qtxtCatTo1.AssociateLabelText = Nothing
        Me.qtxtCatTo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatTo1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatTo1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCatTo1.ChangeBackColorOnFocus = True
        Me.qtxtCatTo1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.All
        Me.qtxtCatTo1.Editable = True
        Me.qtxtCatTo1.EnforceLowerCase = False
        Me.qtxtCatTo1.EnforceNormalCase = False
        Me.qtxtCatTo1.EnforceUpperCase = False
        Me.qtxtCatTo1.HasAssociateLabel = False
        Me.qtxtCatTo1.Location = New System.Drawing.Point(160, 157)
        Me.qtxtCatTo1.MaxLength = 2
        Me.qtxtCatTo1.MoneyPrecision = 2
        Me.qtxtCatTo1.Name = "qtxtCatTo1"
        Me.qtxtCatTo1.Size = New System.Drawing.Size(29, 20)
        Me.qtxtCatTo1.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtCatTo1.StripTabsFromClipboardText = True
        Me.qtxtCatTo1.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(151, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(10, 13)
        Me.Label3.TabIndex = 261
        Me.Label3.Text = "-"
        '
        'qtxtCatFrom1
        '
        Me.qtxtCatFrom1.AllowNegativeNumbers = False
        Me.qtxtCatFrom1.AssociateLabel = Nothing
        Me.qtxtCatFrom1.AssociateLabelAutoSize = False
        Me.qtxtCatFrom1.AssociateLabelHighlightOnFocus = False
        Me.qtxtCatFrom1.AssociateLabelPadding = 0
        Me.qtxtCatFrom1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Top_Left
        Me.qtxtCatFrom1.AssociateLabelText = Nothing
        Me.qtxtCatFrom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatFrom1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatFrom1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCatFrom1.ChangeBackColorOnFocus = True
        Me.qtxtCatFrom1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.All
        Me.qtxtCatFrom1.Editable = True
        Me.qtxtCatFrom1.EnforceLowerCase = False
        Me.qtxtCatFrom1.EnforceNormalCase = False
        Me.qtxtCatFrom1.EnforceUpperCase = False
        Me.qtxtCatFrom1.HasAssociateLabel = False
        Me.qtxtCatFrom1.Location = New System.Drawing.Point(124, 157)
        Me.qtxtCatFrom1.MaxLength = 2
        Me.qtxtCatFrom1.MoneyPrecision = 2
        Me.qtxtCatFrom1.Name = "qtxtCatFrom1"
        Me.qtxtCatFrom1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCatFrom1.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtCatFrom1.StripTabsFromClipboardText = True
        Me.qtxtCatFrom1.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(66, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 259
        Me.Label2.Text = "Category:"
        '
        'qcmbPrimarySort2
        '
        Me.qcmbPrimarySort2.AssociateLabel = Nothing
        Me.qcmbPrimarySort2.AssociateLabelAutoSize = False
        Me.qcmbPrimarySort2.AssociateLabelHighlightOnFocus = False
        Me.qcmbPrimarySort2.AssociateLabelPadding = 0
        Me.qcmbPrimarySort2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Top_Left
        Me.qcmbPrimarySort2.AssociateLabelText = Nothing
        Me.qcmbPrimarySort2.BackColor = System.Drawing.Color.White
        Me.qcmbPrimarySort2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPrimarySort2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbPrimarySort2.Editable = True
        Me.qcmbPrimarySort2.FormattingEnabled = True
        Me.qcmbPrimarySort2.GrowOnGotFocus = False
        Me.qcmbPrimarySort2.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.qcmbPrimarySort2.HasAssociateLabel = False
        Me.qcmbPrimarySort2.IsMasterFile = False
        Me.qcmbPrimarySort2.Location = New System.Drawing.Point(216, 85)
        Me.qcmbPrimarySort2.Name = "qcmbPrimarySort2"
        Me.qcmbPrimarySort2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.qcmbPrimarySort2.Size = New System.Drawing.Size(87, 21)
        Me.qcmbPrimarySort2.TabIndex = 4
        '
        'qcmbPrimarySort3
        '
        Me.qcmbPrimarySort3.AssociateLabel = Nothing
        Me.qcmbPrimarySort3.AssociateLabelAutoSize = False
        Me.qcmbPrimarySort3.AssociateLabelHighlightOnFocus = False
        Me.qcmbPrimarySort3.AssociateLabelPadding = 0
        Me.qcmbPrimarySort3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Top_Left
        Me.qcmbPrimarySort3.AssociateLabelText = Nothing
        Me.qcmbPrimarySort3.BackColor = System.Drawing.Color.White
        Me.qcmbPrimarySort3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPrimarySort3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbPrimarySort3.Editable = True
        Me.qcmbPrimarySort3.FormattingEnabled = True
        Me.qcmbPrimarySort3.GrowOnGotFocus = False
        Me.qcmbPrimarySort3.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.qcmbPrimarySort3.HasAssociateLabel = False
        Me.qcmbPrimarySort3.IsMasterFile = False
        Me.qcmbPrimarySort3.Location = New System.Drawing.Point(309, 85)
        Me.qcmbPrimarySort3.Name = "qcmbPrimarySort3"
        Me.qcmbPrimarySort3.Size = New System.Drawing.Size(87, 21)
        Me.qcmbPrimarySort3.TabIndex = 5
        '
        'qcmbPrimarySort4
        '
        Me.qcmbPrimarySort4.AssociateLabel = Nothing
        Me.qcmbPrimarySort4.AssociateLabelAutoSize = False
        Me.qcmbPrimarySort4.AssociateLabelHighlightOnFocus = False
        Me.qcmbPrimarySort4.AssociateLabelPadding = 0
        Me.qcmbPrimarySort4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Top_Left
        Me.qcmbPrimarySort4.AssociateLabelText = Nothing
        Me.qcmbPrimarySort4.BackColor = System.Drawing.Color.White
        Me.qcmbPrimarySort4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPrimarySort4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbPrimarySort4.Editable = True
        Me.qcmbPrimarySort4.FormattingEnabled = True
        Me.qcmbPrimarySort4.GrowOnGotFocus = False
        Me.qcmbPrimarySort4.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.qcmbPrimarySort4.HasAssociateLabel = False
        Me.qcmbPrimarySort4.IsMasterFile = False
        Me.qcmbPrimarySort4.Location = New System.Drawing.Point(402, 85)
        Me.qcmbPrimarySort4.Name = "qcmbPrimarySort4"
        Me.qcmbPrimarySort4.Size = New System.Drawing.Size(87, 21)
        Me.qcmbPrimarySort4.TabIndex = 6
        '
        'qcmbPrimarySort5
        '
        Me.qcmbPrimarySort5.AssociateLabel = Nothing
        Me.qcmbPrimarySort5.AssociateLabelAutoSize = False
        Me.qcmbPrimarySort5.AssociateLabelHighlightOnFocus = False
        Me.qcmbPrimarySort5.AssociateLabelPadding = 0
        Me.qcmbPrimarySort5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Top_Left
        Me.qcmbPrimarySort5.AssociateLabelText = Nothing
        Me.qcmbPrimarySort5.BackColor = System.Drawing.Color.White
        Me.qcmbPrimarySort5.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPrimarySort5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbPrimarySort5.Editable = True
        Me.qcmbPrimarySort5.FormattingEnabled = True
        Me.qcmbPrimarySort5.GrowOnGotFocus = False
        Me.qcmbPrimarySort5.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.qcmbPrimarySort5.HasAssociateLabel = False
        Me.qcmbPrimarySort5.IsMasterFile = False
        Me.qcmbPrimarySort5.Location = New System.Drawing.Point(495, 85)
        Me.qcmbPrimarySort5.Name = "qcmbPrimarySort5"
        Me.qcmbPrimarySort5.Size = New System.Drawing.Size(87, 21)
        Me.qcmbPrimarySort5.TabIndex = 7
        '
        'qcmbPrimarySort6
        '
        Me.qcmbPrimarySort6.AssociateLabel = Nothing
        Me.qcmbPrimarySort6.AssociateLabelAutoSize = False
        Me.qcmbPrimarySort6.AssociateLabelHighlightOnFocus = False
        Me.qcmbPrimarySort6.AssociateLabelPadding = 0
        Me.qcmbPrimarySort6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Top_Left
        Me.qcmbPrimarySort6.AssociateLabelText = Nothing
        Me.qcmbPrimarySort6.BackColor = System.Drawing.Color.White
        Me.qcmbPrimarySort6.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPrimarySort6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbPrimarySort6.Editable = True
        Me.qcmbPrimarySort6.FormattingEnabled = True
        Me.qcmbPrimarySort6.GrowOnGotFocus = False
        Me.qcmbPrimarySort6.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.qcmbPrimarySort6.HasAssociateLabel = False
        Me.qcmbPrimarySort6.IsMasterFile = False
        Me.qcmbPrimarySort6.Location = New System.Drawing.Point(588, 85)
        Me.qcmbPrimarySort6.Name = "qcmbPrimarySort6"
        Me.qcmbPrimarySort6.Size = New System.Drawing.Size(87, 21)
        Me.qcmbPrimarySort6.TabIndex = 8
        '
        'qcmbPrimarySort1
        '
        Me.qcmbPrimarySort1.AssociateLabel = Nothing
        Me.qcmbPrimarySort1.AssociateLabelAutoSize = False
        Me.qcmbPrimarySort1.AssociateLabelHighlightOnFocus = False
        Me.qcmbPrimarySort1.AssociateLabelPadding = 0
        Me.qcmbPrimarySort1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Top_Left
        Me.qcmbPrimarySort1.AssociateLabelText = Nothing
        Me.qcmbPrimarySort1.BackColor = System.Drawing.Color.White
        Me.qcmbPrimarySort1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPrimarySort1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbPrimarySort1.Editable = True
        Me.qcmbPrimarySort1.FormattingEnabled = True
        Me.qcmbPrimarySort1.GrowOnGotFocus = False
        Me.qcmbPrimarySort1.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.qcmbPrimarySort1.HasAssociateLabel = False
        Me.qcmbPrimarySort1.IsMasterFile = False
        Me.qcmbPrimarySort1.Location = New System.Drawing.Point(124, 85)
        Me.qcmbPrimarySort1.Name = "qcmbPrimarySort1"
        Me.qcmbPrimarySort1.Size = New System.Drawing.Size(87, 21)
        Me.qcmbPrimarySort1.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(11, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(107, 13)
        Me.Label7.TabIndex = 253
        Me.Label7.Text = "Primary Sory Options:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(258, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 13)
        Me.Label1.TabIndex = 251
        Me.Label1.Text = "Skip Items less than:$"
        '
        'qtxtSkipLessThan
        '
        Me.qtxtSkipLessThan.AllowNegativeNumbers = False
        Me.qtxtSkipLessThan.AssociateLabel = Nothing
        Me.qtxtSkipLessThan.AssociateLabelAutoSize = False
        Me.qtxtSkipLessThan.AssociateLabelHighlightOnFocus = False
        Me.qtxtSkipLessThan.AssociateLabelPadding = 0
        Me.qtxtSkipLessThan.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Top_Left
        Me.qtxtSkipLessThan.AssociateLabelText = Nothing
        Me.qtxtSkipLessThan.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSkipLessThan.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSkipLessThan.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSkipLessThan.ChangeBackColorOnFocus = True
        Me.qtxtSkipLessThan.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Decimal
        Me.qtxtSkipLessThan.Editable = True
        Me.qtxtSkipLessThan.EnforceLowerCase = False
        Me.qtxtSkipLessThan.EnforceNormalCase = False
        Me.qtxtSkipLessThan.EnforceUpperCase = False
        Me.qtxtSkipLessThan.HasAssociateLabel = False
        Me.qtxtSkipLessThan.Location = New System.Drawing.Point(374, 49)
        Me.qtxtSkipLessThan.MaxLength = 9
        Me.qtxtSkipLessThan.MoneyPrecision = 2
        Me.qtxtSkipLessThan.Name = "qtxtSkipLessThan"
        Me.qtxtSkipLessThan.Size = New System.Drawing.Size(105, 20)
        Me.qtxtSkipLessThan.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtSkipLessThan.StripTabsFromClipboardText = True
        Me.qtxtSkipLessThan.TabIndex = 2
        '
        'lblDateRange
        '
        Me.lblDateRange.AutoSize = True
        Me.lblDateRange.Location = New System.Drawing.Point(16, 52)
        Me.lblDateRange.Name = "lblDateRange"
        Me.lblDateRange.Size = New System.Drawing.Size(102, 13)
        Me.lblDateRange.TabIndex = 237
        Me.lblDateRange.Text = "Period Ending Date:"
        Me.lblDateRange.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdtpPeriodEnd
        '
        Me.qdtpPeriodEnd.AssociateLabel = Nothing
        Me.qdtpPeriodEnd.AssociateLabelAutoSize = False
        Me.qdtpPeriodEnd.AssociateLabelHighlightOnFocus = False
        Me.qdtpPeriodEnd.AssociateLabelPadding = 0
        Me.qdtpPeriodEnd.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Top_Left
        Me.qdtpPeriodEnd.AssociateLabelText = Nothing
        Me.qdtpPeriodEnd.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpPeriodEnd.ChangeBackColorOnFocus = True
        Me.qdtpPeriodEnd.CustomFormat = "MM/dd/yyyy"
        Me.qdtpPeriodEnd.DateOnError = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateOnErrorSpecs.ReplaceMinimums
        Me.qdtpPeriodEnd.DateOnScreen = New Date(2014, 12, 19, 0, 0, 0, 0)
        Me.qdtpPeriodEnd.DateTimeFormat = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateTimeFormat.EnterShortDate
        Me.qdtpPeriodEnd.Editable = True
        Me.qdtpPeriodEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpPeriodEnd.HasAssociateLabel = False
        Me.qdtpPeriodEnd.Location = New System.Drawing.Point(124, 49)
        Me.qdtpPeriodEnd.Name = "qdtpPeriodEnd"
        Me.qdtpPeriodEnd.Size = New System.Drawing.Size(105, 20)
        Me.qdtpPeriodEnd.Style = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDatePickerStyle.DropDown
        Me.qdtpPeriodEnd.TabIndex = 1
        Me.qdtpPeriodEnd.TabStop = False
        Me.qdtpPeriodEnd.Value = New Date(2014, 12, 19, 0, 0, 0, 0)
        '
        'lblReptName
        '
        Me.lblReptName.AutoSize = True
        Me.lblReptName.Location = New System.Drawing.Point(53, 26)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(65, 13)
        Me.lblReptName.TabIndex = 62
        Me.lblReptName.Text = "Report Title:"
        '
        'qtxtReportName
        '
        Me.qtxtReportName.AllowNegativeNumbers = False
        Me.qtxtReportName.AssociateLabel = Nothing
        Me.qtxtReportName.AssociateLabelAutoSize = False
        Me.qtxtReportName.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportName.AssociateLabelPadding = 0
        Me.qtxtReportName.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Top_Left
        Me.qtxtReportName.AssociateLabelText = Nothing
        Me.qtxtReportName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportName.ChangeBackColorOnFocus = True
        Me.qtxtReportName.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.All
        Me.qtxtReportName.Editable = True
        Me.qtxtReportName.EnforceLowerCase = False
        Me.qtxtReportName.EnforceNormalCase = False
        Me.qtxtReportName.EnforceUpperCase = False
        Me.qtxtReportName.HasAssociateLabel = False
        Me.qtxtReportName.Location = New System.Drawing.Point(124, 23)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = 2
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(355, 20)
        Me.qtxtReportName.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtReportName.StripTabsFromClipboardText = True
        Me.qtxtReportName.TabIndex = 0
        '
        'ucFAS127
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucFAS127"
        Me.Size = New System.Drawing.Size(903, 480)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
