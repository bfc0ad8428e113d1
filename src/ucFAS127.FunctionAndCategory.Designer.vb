Partial Class ucFAS127
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.qtxtLocationFrom4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLocationFrom4.ChangeBackColorOnFocus = True
        Me.qtxtLocationFrom4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtLocationFrom4.Editable = True
        Me.qtxtLocationFrom4.EnforceLowerCase = False
        Me.qtxtLocationFrom4.EnforceNormalCase = False
        Me.qtxtLocationFrom4.EnforceUpperCase = False
        Me.qtxtLocationFrom4.HasAssociateLabel = False
        Me.qtxtLocationFrom4.Location = New System.Drawing.Point(442, 220)
        Me.qtxtLocationFrom4.MaxLength = 4
        Me.qtxtLocationFrom4.MoneyPrecision = 2
        Me.qtxtLocationFrom4.Name = "qtxtLocationFrom4"
        Me.qtxtLocationFrom4.Size = New System.Drawing.Size(46, 20)
        Me.qtxtLocationFrom4.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtLocationFrom4.StripTabsFromClipboardText = True
        Me.qtxtLocationFrom4.TabIndex = 49
        '
        'qtxtLocationTo3
        '
        Me.qtxtLocationTo3.AllowNegativeNumbers = False
        Me.qtxtLocationTo3.AssociateLabel = Nothing
        Me.qtxtLocationTo3.AssociateLabelAutoSize = False
        Me.qtxtLocationTo3.AssociateLabelHighlightOnFocus = False
        Me.qtxtLocationTo3.AssociateLabelPadding = 0
        Me.qtxtLocationTo3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLocationTo3.AssociateLabelText = Nothing
        Me.qtxtLocationTo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationTo3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationTo3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLocationTo3.ChangeBackColorOnFocus = True
        Me.qtxtLocationTo3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtLocationTo3.Editable = True
        Me.qtxtLocationTo3.EnforceLowerCase = False
        Me.qtxtLocationTo3.EnforceNormalCase = False
        Me.qtxtLocationTo3.EnforceUpperCase = False
        Me.qtxtLocationTo3.HasAssociateLabel = False
        Me.qtxtLocationTo3.Location = New System.Drawing.Point(390, 220)
        Me.qtxtLocationTo3.MaxLength = 4
        Me.qtxtLocationTo3.MoneyPrecision = 2
        Me.qtxtLocationTo3.Name = "qtxtLocationTo3"
        Me.qtxtLocationTo3.Size = New System.Drawing.Size(46, 20)
        Me.qtxtLocationTo3.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtLocationTo3.StripTabsFromClipboardText = True
        Me.qtxtLocationTo3.TabIndex = 48
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(381, 223)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(10, 13)
        Me.Label26.TabIndex = 320
        Me.Label26.Text = "-"
        '
        'qtxtLocationFrom3
        '
        Me.qtxtLocationFrom3.AllowNegativeNumbers = False
        Me.qtxtLocationFrom3.AssociateLabel = Nothing
        Me.qtxtLocationFrom3.AssociateLabelAutoSize = False
        Me.qtxtLocationFrom3.AssociateLabelHighlightOnFocus = False
        Me.qtxtLocationFrom3.AssociateLabelPadding = 0
        Me.qtxtLocationFrom3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLocationFrom3.AssociateLabelText = Nothing
        Me.qtxtLocationFrom3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationFrom3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationFrom3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLocationFrom3.ChangeBackColorOnFocus = True
        Me.qtxtLocationFrom3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtLocationFrom3.Editable = True
        Me.qtxtLocationFrom3.EnforceLowerCase = False
        Me.qtxtLocationFrom3.EnforceNormalCase = False
        Me.qtxtLocationFrom3.EnforceUpperCase = False
        Me.qtxtLocationFrom3.HasAssociateLabel = False
        Me.qtxtLocationFrom3.Location = New System.Drawing.Point(337, 220)
        Me.qtxtLocationFrom3.MaxLength = 4
        Me.qtxtLocationFrom3.MoneyPrecision = 2
        Me.qtxtLocationFrom3.Name = "qtxtLocationFrom3"
        Me.qtxtLocationFrom3.Size = New System.Drawing.Size(46, 20)
        Me.qtxtLocationFrom3.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtLocationFrom3.StripTabsFromClipboardText = True
        Me.qtxtLocationFrom3.TabIndex = 47
        '
        'qtxtLocationTo2
        '
        Me.qtxtLocationTo2.AllowNegativeNumbers = False
        Me.qtxtLocationTo2.AssociateLabel = Nothing
        Me.qtxtLocationTo2.AssociateLabelAutoSize = False
        Me.qtxtLocationTo2.AssociateLabelHighlightOnFocus = False
        Me.qtxtLocationTo2.AssociateLabelPadding = 0
        Me.qtxtLocationTo2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLocationTo2.AssociateLabelText = Nothing
        Me.qtxtLocationTo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationTo2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationTo2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLocationTo2.ChangeBackColorOnFocus = True
        Me.qtxtLocationTo2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtLocationTo2.Editable = True
        Me.qtxtLocationTo2.EnforceLowerCase = False
        Me.qtxtLocationTo2.EnforceNormalCase = False
        Me.qtxtLocationTo2.EnforceUpperCase = False
        Me.qtxtLocationTo2.HasAssociateLabel = False
        Me.qtxtLocationTo2.Location = New System.Drawing.Point(284, 220)
        Me.qtxtLocationTo2.MaxLength = 4
        Me.qtxtLocationTo2.MoneyPrecision = 2
        Me.qtxtLocationTo2.Name = "qtxtLocationTo2"
        Me.qtxtLocationTo2.Size = New System.Drawing.Size(46, 20)
        Me.qtxtLocationTo2.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtLocationTo2.StripTabsFromClipboardText = True
        Me.qtxtLocationTo2.TabIndex = 46
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(275, 223)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(10, 13)
        Me.Label27.TabIndex = 317
        Me.Label27.Text = "-"
        '
        'qtxtLocationFrom2
        '
        Me.qtxtLocationFrom2.AllowNegativeNumbers = False
        Me.qtxtLocationFrom2.AssociateLabel = Nothing
        Me.qtxtLocationFrom2.AssociateLabelAutoSize = False
        Me.qtxtLocationFrom2.AssociateLabelHighlightOnFocus = False
        Me.qtxtLocationFrom2.AssociateLabelPadding = 0
        Me.qtxtLocationFrom2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLocationFrom2.AssociateLabelText = Nothing
        Me.qtxtLocationFrom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationFrom2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationFrom2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLocationFrom2.ChangeBackColorOnFocus = True
        Me.qtxtLocationFrom2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtLocationFrom2.Editable = True
        Me.qtxtLocationFrom2.EnforceLowerCase = False
        Me.qtxtLocationFrom2.EnforceNormalCase = False
        Me.qtxtLocationFrom2.EnforceUpperCase = False
        Me.qtxtLocationFrom2.HasAssociateLabel = False
        Me.qtxtLocationFrom2.Location = New System.Drawing.Point(231, 220)
        Me.qtxtLocationFrom2.MaxLength = 4
        Me.qtxtLocationFrom2.MoneyPrecision = 2
        Me.qtxtLocationFrom2.Name = "qtxtLocationFrom2"
        Me.qtxtLocationFrom2.Size = New System.Drawing.Size(46, 20)
        Me.qtxtLocationFrom2.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtLocationFrom2.StripTabsFromClipboardText = True
        Me.qtxtLocationFrom2.TabIndex = 45
        '
        'qtxtLocationTo1
        '
        Me.qtxtLocationTo1.AllowNegativeNumbers = False
        Me.qtxtLocationTo1.AssociateLabel = Nothing
        Me.qtxtLocationTo1.AssociateLabelAutoSize = False
        Me.qtxtLocationTo1.AssociateLabelHighlightOnFocus = False
        Me.qtxtLocationTo1.AssociateLabelPadding = 0
        Me.qtxtLocationTo1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLocationTo1.AssociateLabelText = Nothing
        Me.qtxtLocationTo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationTo1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationTo1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLocationTo1.ChangeBackColorOnFocus = True
        Me.qtxtLocationTo1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtLocationTo1.Editable = True
        Me.qtxtLocationTo1.EnforceLowerCase = False
        Me.qtxtLocationTo1.EnforceNormalCase = False
        Me.qtxtLocationTo1.EnforceUpperCase = False
        Me.qtxtLocationTo1.HasAssociateLabel = False
        Me.qtxtLocationTo1.Location = New System.Drawing.Point(177, 220)
        Me.qtxtLocationTo1.MaxLength = 4
        Me.qtxtLocationTo1.MoneyPrecision = 2
        Me.qtxtLocationTo1.Name = "qtxtLocationTo1"
        Me.qtxtLocationTo1.Size = New System.Drawing.Size(46, 20)
        Me.qtxtLocationTo1.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtLocationTo1.StripTabsFromClipboardText = True
        Me.qtxtLocationTo1.TabIndex = 44
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(168, 223)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(10, 13)
        Me.Label28.TabIndex = 314
        Me.Label28.Text = "-"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(67, 223)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(51, 13)
        Me.Label29.TabIndex = 313
        Me.Label29.Text = "Location:"
        '
        'qtxtLocationFrom1
        '
        Me.qtxtLocationFrom1.AllowNegativeNumbers = False
        Me.qtxtLocationFrom1.AssociateLabel = Nothing
        Me.qtxtLocationFrom1.AssociateLabelAutoSize = False
        Me.qtxtLocationFrom1.AssociateLabelHighlightOnFocus = False
        Me.qtxtLocationFrom1.AssociateLabelPadding = 0
        Me.qtxtLocationFrom1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLocationFrom1.AssociateLabelText = Nothing
        Me.qtxtLocationFrom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationFrom1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLocationFrom1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLocationFrom1.ChangeBackColorOnFocus = True
        Me.qtxtLocationFrom1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtLocationFrom1.Editable = True
        Me.qtxtLocationFrom1.EnforceLowerCase = False
        Me.qtxtLocationFrom1.EnforceNormalCase = False
        Me.qtxtLocationFrom1.EnforceUpperCase = False
        Me.qtxtLocationFrom1.HasAssociateLabel = False
        Me.qtxtLocationFrom1.Location = New System.Drawing.Point(124, 220)
        Me.qtxtLocationFrom1.MaxLength = 4
        Me.qtxtLocationFrom1.MoneyPrecision = 2
        Me.qtxtLocationFrom1.Name = "qtxtLocationFrom1"
        Me.qtxtLocationFrom1.Size = New System.Drawing.Size(46, 20)
        Me.qtxtLocationFrom1.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtLocationFrom1.StripTabsFromClipboardText = True
        Me.qtxtLocationFrom1.TabIndex = 43
        '
        'qtxtFunctionTo7
        '
        Me.qtxtFunctionTo7.AllowNegativeNumbers = False
        Me.qtxtFunctionTo7.AssociateLabel = Nothing
        Me.qtxtFunctionTo7.AssociateLabelAutoSize = False
        Me.qtxtFunctionTo7.AssociateLabelHighlightOnFocus = False
        Me.qtxtFunctionTo7.AssociateLabelPadding = 0
        Me.qtxtFunctionTo7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFunctionTo7.AssociateLabelText = Nothing
        Me.qtxtFunctionTo7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionTo7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionTo7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFunctionTo7.ChangeBackColorOnFocus = True
        Me.qtxtFunctionTo7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtFunctionTo7.Editable = True
        Me.qtxtFunctionTo7.EnforceLowerCase = False
        Me.qtxtFunctionTo7.EnforceNormalCase = False
        Me.qtxtFunctionTo7.EnforceUpperCase = False
        Me.qtxtFunctionTo7.HasAssociateLabel = False
        Me.qtxtFunctionTo7.Location = New System.Drawing.Point(810, 194)
        Me.qtxtFunctionTo7.MaxLength = 4
        Me.qtxtFunctionTo7.MoneyPrecision = 2
        Me.qtxtFunctionTo7.Name = "qtxtFunctionTo7"
        Me.qtxtFunctionTo7.Size = New System.Drawing.Size(46, 20)
        Me.qtxtFunctionTo7.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFunctionTo7.StripTabsFromClipboardText = True
        Me.qtxtFunctionTo7.TabIndex = 42
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(801, 197)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(10, 13)
        Me.Label21.TabIndex = 310
        Me.Label21.Text = "-"
        '
        'qtxtFunctionFrom7
        '
        Me.qtxtFunctionFrom7.AllowNegativeNumbers = False
        Me.qtxtFunctionFrom7.AssociateLabel = Nothing
        Me.qtxtFunctionFrom7.AssociateLabelAutoSize = False
        Me.qtxtFunctionFrom7.AssociateLabelHighlightOnFocus = False
        Me.qtxtFunctionFrom7.AssociateLabelPadding = 0
        Me.qtxtFunctionFrom7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFunctionFrom7.AssociateLabelText = Nothing
        Me.qtxtFunctionFrom7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionFrom7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionFrom7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFunctionFrom7.ChangeBackColorOnFocus = True
        Me.qtxtFunctionFrom7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtFunctionFrom7.Editable = True
        Me.qtxtFunctionFrom7.EnforceLowerCase = False
        Me.qtxtFunctionFrom7.EnforceNormalCase = False
        Me.qtxtFunctionFrom7.EnforceUpperCase = False
        Me.qtxtFunctionFrom7.HasAssociateLabel = False
        Me.qtxtFunctionFrom7.Location = New System.Drawing.Point(757, 194)
        Me.qtxtFunctionFrom7.MaxLength = 4
        Me.qtxtFunctionFrom7.MoneyPrecision = 2
        Me.qtxtFunctionFrom7.Name = "qtxtFunctionFrom7"
        Me.qtxtFunctionFrom7.Size = New System.Drawing.Size(46, 20)
        Me.qtxtFunctionFrom7.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFunctionFrom7.StripTabsFromClipboardText = True
        Me.qtxtFunctionFrom7.TabIndex = 41
        '
        'qtxtFunctionTo6
        '
        Me.qtxtFunctionTo6.AllowNegativeNumbers = False
        Me.qtxtFunctionTo6.AssociateLabel = Nothing
        Me.qtxtFunctionTo6.AssociateLabelAutoSize = False
        Me.qtxtFunctionTo6.AssociateLabelHighlightOnFocus = False
        Me.qtxtFunctionTo6.AssociateLabelPadding = 0
        Me.qtxtFunctionTo6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFunctionTo6.AssociateLabelText = Nothing
        Me.qtxtFunctionTo6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionTo6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionTo6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFunctionTo6.ChangeBackColorOnFocus = True
        Me.qtxtFunctionTo6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtFunctionTo6.Editable = True
        Me.qtxtFunctionTo6.EnforceLowerCase = False
        Me.qtxtFunctionTo6.EnforceNormalCase = False
        Me.qtxtFunctionTo6.EnforceUpperCase = False
        Me.qtxtFunctionTo6.HasAssociateLabel = False
        Me.qtxtFunctionTo6.Location = New System.Drawing.Point(705, 194)
        Me.qtxtFunctionTo6.MaxLength = 4
        Me.qtxtFunctionTo6.MoneyPrecision = 2
        Me.qtxtFunctionTo6.Name = "qtxtFunctionTo6"
        Me.qtxtFunctionTo6.Size = New System.Drawing.Size(46, 20)
        Me.qtxtFunctionTo6.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFunctionTo6.StripTabsFromClipboardText = True
        Me.qtxtFunctionTo6.TabIndex = 40
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(696, 197)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(10, 13)
        Me.Label20.TabIndex = 307
        Me.Label20.Text = "-"
        '
        'qtxtFunctionFrom6
        '
        Me.qtxtFunctionFrom6.AllowNegativeNumbers = False
        Me.qtxtFunctionFrom6.AssociateLabel = Nothing
        Me.qtxtFunctionFrom6.AssociateLabelAutoSize = False
        Me.qtxtFunctionFrom6.AssociateLabelHighlightOnFocus = False
        Me.qtxtFunctionFrom6.AssociateLabelPadding = 0
        Me.qtxtFunctionFrom6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFunctionFrom6.AssociateLabelText = Nothing
        Me.qtxtFunctionFrom6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionFrom6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionFrom6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFunctionFrom6.ChangeBackColorOnFocus = True
        Me.qtxtFunctionFrom6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtFunctionFrom6.Editable = True
        Me.qtxtFunctionFrom6.EnforceLowerCase = False
        Me.qtxtFunctionFrom6.EnforceNormalCase = False
        Me.qtxtFunctionFrom6.EnforceUpperCase = False
        Me.qtxtFunctionFrom6.HasAssociateLabel = False
        Me.qtxtFunctionFrom6.Location = New System.Drawing.Point(652, 194)
        Me.qtxtFunctionFrom6.MaxLength = 4
        Me.qtxtFunctionFrom6.MoneyPrecision = 2
        Me.qtxtFunctionFrom6.Name = "qtxtFunctionFrom6"
        Me.qtxtFunctionFrom6.Size = New System.Drawing.Size(46, 20)
        Me.qtxtFunctionFrom6.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFunctionFrom6.StripTabsFromClipboardText = True
        Me.qtxtFunctionFrom6.TabIndex = 39
        '
        'qtxtFunctionTo5
        '
        Me.qtxtFunctionTo5.AllowNegativeNumbers = False
        Me.qtxtFunctionTo5.AssociateLabel = Nothing
        Me.qtxtFunctionTo5.AssociateLabelAutoSize = False
        Me.qtxtFunctionTo5.AssociateLabelHighlightOnFocus = False
        Me.qtxtFunctionTo5.AssociateLabelPadding = 0
        Me.qtxtFunctionTo5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFunctionTo5.AssociateLabelText = Nothing
        Me.qtxtFunctionTo5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionTo5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionTo5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFunctionTo5.ChangeBackColorOnFocus = True
        Me.qtxtFunctionTo5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtFunctionTo5.Editable = True
        Me.qtxtFunctionTo5.EnforceLowerCase = False
        Me.qtxtFunctionTo5.EnforceNormalCase = False
        Me.qtxtFunctionTo5.EnforceUpperCase = False
        Me.qtxtFunctionTo5.HasAssociateLabel = False
        Me.qtxtFunctionTo5.Location = New System.Drawing.Point(600, 194)
        Me.qtxtFunctionTo5.MaxLength = 4
        Me.qtxtFunctionTo5.MoneyPrecision = 2
        Me.qtxtFunctionTo5.Name = "qtxtFunctionTo5"
        Me.qtxtFunctionTo5.Size = New System.Drawing.Size(46, 20)
        Me.qtxtFunctionTo5.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFunctionTo5.StripTabsFromClipboardText = True
        Me.qtxtFunctionTo5.TabIndex = 38
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(591, 197)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(10, 13)
        Me.Label19.TabIndex = 304
        Me.Label19.Text = "-"
        '
        'qtxtFunctionFrom5
        '
        Me.qtxtFunctionFrom5.AllowNegativeNumbers = False
        Me.qtxtFunctionFrom5.AssociateLabel = Nothing
        Me.qtxtFunctionFrom5.AssociateLabelAutoSize = False
        Me.qtxtFunctionFrom5.AssociateLabelHighlightOnFocus = False
        Me.qtxtFunctionFrom5.AssociateLabelPadding = 0
        Me.qtxtFunctionFrom5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFunctionFrom5.AssociateLabelText = Nothing
        Me.qtxtFunctionFrom5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionFrom5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionFrom5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFunctionFrom5.ChangeBackColorOnFocus = True
        Me.qtxtFunctionFrom5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtFunctionFrom5.Editable = True
        Me.qtxtFunctionFrom5.EnforceLowerCase = False
        Me.qtxtFunctionFrom5.EnforceNormalCase = False
        Me.qtxtFunctionFrom5.EnforceUpperCase = False
        Me.qtxtFunctionFrom5.HasAssociateLabel = False
        Me.qtxtFunctionFrom5.Location = New System.Drawing.Point(547, 194)
        Me.qtxtFunctionFrom5.MaxLength = 4
        Me.qtxtFunctionFrom5.MoneyPrecision = 2
        Me.qtxtFunctionFrom5.Name = "qtxtFunctionFrom5"
        Me.qtxtFunctionFrom5.Size = New System.Drawing.Size(46, 20)
        Me.qtxtFunctionFrom5.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFunctionFrom5.StripTabsFromClipboardText = True
        Me.qtxtFunctionFrom5.TabIndex = 37
        '
        'qtxtFunctionTo4
        '
        Me.qtxtFunctionTo4.AllowNegativeNumbers = False
        Me.qtxtFunctionTo4.AssociateLabel = Nothing
        Me.qtxtFunctionTo4.AssociateLabelAutoSize = False
        Me.qtxtFunctionTo4.AssociateLabelHighlightOnFocus = False
        Me.qtxtFunctionTo4.AssociateLabelPadding = 0
        Me.qtxtFunctionTo4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFunctionTo4.AssociateLabelText = Nothing
        Me.qtxtFunctionTo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionTo4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionTo4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFunctionTo4.ChangeBackColorOnFocus = True
        Me.qtxtFunctionTo4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtFunctionTo4.Editable = True
        Me.qtxtFunctionTo4.EnforceLowerCase = False
        Me.qtxtFunctionTo4.EnforceNormalCase = False
        Me.qtxtFunctionTo4.EnforceUpperCase = False
        Me.qtxtFunctionTo4.HasAssociateLabel = False
        Me.qtxtFunctionTo4.Location = New System.Drawing.Point(495, 194)
        Me.qtxtFunctionTo4.MaxLength = 4
        Me.qtxtFunctionTo4.MoneyPrecision = 2
        Me.qtxtFunctionTo4.Name = "qtxtFunctionTo4"
        Me.qtxtFunctionTo4.Size = New System.Drawing.Size(46, 20)
        Me.qtxtFunctionTo4.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFunctionTo4.StripTabsFromClipboardText = True
        Me.qtxtFunctionTo4.TabIndex = 36
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(486, 197)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(10, 13)
        Me.Label18.TabIndex = 301
        Me.Label18.Text = "-"
        '
        'qtxtFunctionFrom4
        '
        Me.qtxtFunctionFrom4.AllowNegativeNumbers = False
        Me.qtxtFunctionFrom4.AssociateLabel = Nothing
        Me.qtxtFunctionFrom4.AssociateLabelAutoSize = False
        Me.qtxtFunctionFrom4.AssociateLabelHighlightOnFocus = False
        Me.qtxtFunctionFrom4.AssociateLabelPadding = 0
        Me.qtxtFunctionFrom4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFunctionFrom4.AssociateLabelText = Nothing
        Me.qtxtFunctionFrom4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionFrom4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionFrom4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFunctionFrom4.ChangeBackColorOnFocus = True
        Me.qtxtFunctionFrom4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtFunctionFrom4.Editable = True
        Me.qtxtFunctionFrom4.EnforceLowerCase = False
        Me.qtxtFunctionFrom4.EnforceNormalCase = False
        Me.qtxtFunctionFrom4.EnforceUpperCase = False
        Me.qtxtFunctionFrom4.HasAssociateLabel = False
        Me.qtxtFunctionFrom4.Location = New System.Drawing.Point(442, 194)
        Me.qtxtFunctionFrom4.MaxLength = 4
        Me.qtxtFunctionFrom4.MoneyPrecision = 2
        Me.qtxtFunctionFrom4.Name = "qtxtFunctionFrom4"
        Me.qtxtFunctionFrom4.Size = New System.Drawing.Size(46, 20)
        Me.qtxtFunctionFrom4.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFunctionFrom4.StripTabsFromClipboardText = True
        Me.qtxtFunctionFrom4.TabIndex = 35
        '
        'qtxtFunctionTo3
        '
        Me.qtxtFunctionTo3.AllowNegativeNumbers = False
        Me.qtxtFunctionTo3.AssociateLabel = Nothing
        Me.qtxtFunctionTo3.AssociateLabelAutoSize = False
        Me.qtxtFunctionTo3.AssociateLabelHighlightOnFocus = False
        Me.qtxtFunctionTo3.AssociateLabelPadding = 0
        Me.qtxtFunctionTo3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFunctionTo3.AssociateLabelText = Nothing
        Me.qtxtFunctionTo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionTo3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionTo3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFunctionTo3.ChangeBackColorOnFocus = True
        Me.qtxtFunctionTo3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtFunctionTo3.Editable = True
        Me.qtxtFunctionTo3.EnforceLowerCase = False
        Me.qtxtFunctionTo3.EnforceNormalCase = False
        Me.qtxtFunctionTo3.EnforceUpperCase = False
        Me.qtxtFunctionTo3.HasAssociateLabel = False
        Me.qtxtFunctionTo3.Location = New System.Drawing.Point(390, 194)
        Me.qtxtFunctionTo3.MaxLength = 4
        Me.qtxtFunctionTo3.MoneyPrecision = 2
        Me.qtxtFunctionTo3.Name = "qtxtFunctionTo3"
        Me.qtxtFunctionTo3.Size = New System.Drawing.Size(46, 20)
        Me.qtxtFunctionTo3.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFunctionTo3.StripTabsFromClipboardText = True
        Me.qtxtFunctionTo3.TabIndex = 34
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(381, 197)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(10, 13)
        Me.Label17.TabIndex = 298
        Me.Label17.Text = "-"
        '
        'qtxtFunctionFrom3
        '
        Me.qtxtFunctionFrom3.AllowNegativeNumbers = False
        Me.qtxtFunctionFrom3.AssociateLabel = Nothing
        Me.qtxtFunctionFrom3.AssociateLabelAutoSize = False
        Me.qtxtFunctionFrom3.AssociateLabelHighlightOnFocus = False
        Me.qtxtFunctionFrom3.AssociateLabelPadding = 0
        Me.qtxtFunctionFrom3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFunctionFrom3.AssociateLabelText = Nothing
        Me.qtxtFunctionFrom3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionFrom3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionFrom3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFunctionFrom3.ChangeBackColorOnFocus = True
        Me.qtxtFunctionFrom3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtFunctionFrom3.Editable = True
        Me.qtxtFunctionFrom3.EnforceLowerCase = False
        Me.qtxtFunctionFrom3.EnforceNormalCase = False
        Me.qtxtFunctionFrom3.EnforceUpperCase = False
        Me.qtxtFunctionFrom3.HasAssociateLabel = False
        Me.qtxtFunctionFrom3.Location = New System.Drawing.Point(337, 194)
        Me.qtxtFunctionFrom3.MaxLength = 4
        Me.qtxtFunctionFrom3.MoneyPrecision = 2
        Me.qtxtFunctionFrom3.Name = "qtxtFunctionFrom3"
        Me.qtxtFunctionFrom3.Size = New System.Drawing.Size(46, 20)
        Me.qtxtFunctionFrom3.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFunctionFrom3.StripTabsFromClipboardText = True
        Me.qtxtFunctionFrom3.TabIndex = 33
        '
        'qtxtFunctionTo2
        '
        Me.qtxtFunctionTo2.AllowNegativeNumbers = False
        Me.qtxtFunctionTo2.AssociateLabel = Nothing
        Me.qtxtFunctionTo2.AssociateLabelAutoSize = False
        Me.qtxtFunctionTo2.AssociateLabelHighlightOnFocus = False
        Me.qtxtFunctionTo2.AssociateLabelPadding = 0
        Me.qtxtFunctionTo2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFunctionTo2.AssociateLabelText = Nothing
        Me.qtxtFunctionTo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionTo2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionTo2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFunctionTo2.ChangeBackColorOnFocus = True
        Me.qtxtFunctionTo2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtFunctionTo2.Editable = True
        Me.qtxtFunctionTo2.EnforceLowerCase = False
        Me.qtxtFunctionTo2.EnforceNormalCase = False
        Me.qtxtFunctionTo2.EnforceUpperCase = False
        Me.qtxtFunctionTo2.HasAssociateLabel = False
        Me.qtxtFunctionTo2.Location = New System.Drawing.Point(284, 194)
        Me.qtxtFunctionTo2.MaxLength = 4
        Me.qtxtFunctionTo2.MoneyPrecision = 2
        Me.qtxtFunctionTo2.Name = "qtxtFunctionTo2"
        Me.qtxtFunctionTo2.Size = New System.Drawing.Size(46, 20)
        Me.qtxtFunctionTo2.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFunctionTo2.StripTabsFromClipboardText = True
        Me.qtxtFunctionTo2.TabIndex = 32
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(275, 197)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(10, 13)
        Me.Label16.TabIndex = 295
        Me.Label16.Text = "-"
        '
        'qtxtFunctionFrom2
        '
        Me.qtxtFunctionFrom2.AllowNegativeNumbers = False
        Me.qtxtFunctionFrom2.AssociateLabel = Nothing
        Me.qtxtFunctionFrom2.AssociateLabelAutoSize = False
        Me.qtxtFunctionFrom2.AssociateLabelHighlightOnFocus = False
        Me.qtxtFunctionFrom2.AssociateLabelPadding = 0
        Me.qtxtFunctionFrom2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFunctionFrom2.AssociateLabelText = Nothing
        Me.qtxtFunctionFrom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionFrom2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionFrom2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFunctionFrom2.ChangeBackColorOnFocus = True
        Me.qtxtFunctionFrom2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtFunctionFrom2.Editable = True
        Me.qtxtFunctionFrom2.EnforceLowerCase = False
        Me.qtxtFunctionFrom2.EnforceNormalCase = False
        Me.qtxtFunctionFrom2.EnforceUpperCase = False
        Me.qtxtFunctionFrom2.HasAssociateLabel = False
        Me.qtxtFunctionFrom2.Location = New System.Drawing.Point(231, 194)
        Me.qtxtFunctionFrom2.MaxLength = 4
        Me.qtxtFunctionFrom2.MoneyPrecision = 2
        Me.qtxtFunctionFrom2.Name = "qtxtFunctionFrom2"
        Me.qtxtFunctionFrom2.Size = New System.Drawing.Size(46, 20)
        Me.qtxtFunctionFrom2.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFunctionFrom2.StripTabsFromClipboardText = True
        Me.qtxtFunctionFrom2.TabIndex = 31
        '
        'qtxtFunctionTo1
        '
        Me.qtxtFunctionTo1.AllowNegativeNumbers = False
        Me.qtxtFunctionTo1.AssociateLabel = Nothing
        Me.qtxtFunctionTo1.AssociateLabelAutoSize = False
        Me.qtxtFunctionTo1.AssociateLabelHighlightOnFocus = False
        Me.qtxtFunctionTo1.AssociateLabelPadding = 0
        Me.qtxtFunctionTo1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFunctionTo1.AssociateLabelText = Nothing
        Me.qtxtFunctionTo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionTo1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionTo1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFunctionTo1.ChangeBackColorOnFocus = True
        Me.qtxtFunctionTo1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtFunctionTo1.Editable = True
        Me.qtxtFunctionTo1.EnforceLowerCase = False
        Me.qtxtFunctionTo1.EnforceNormalCase = False
        Me.qtxtFunctionTo1.EnforceUpperCase = False
        Me.qtxtFunctionTo1.HasAssociateLabel = False
        Me.qtxtFunctionTo1.Location = New System.Drawing.Point(177, 194)
        Me.qtxtFunctionTo1.MaxLength = 4
        Me.qtxtFunctionTo1.MoneyPrecision = 2
        Me.qtxtFunctionTo1.Name = "qtxtFunctionTo1"
        Me.qtxtFunctionTo1.Size = New System.Drawing.Size(46, 20)
        Me.qtxtFunctionTo1.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFunctionTo1.StripTabsFromClipboardText = True
        Me.qtxtFunctionTo1.TabIndex = 30
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(168, 197)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(10, 13)
        Me.Label15.TabIndex = 292
        Me.Label15.Text = "-"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(67, 197)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(51, 13)
        Me.Label14.TabIndex = 291
        Me.Label14.Text = "Function:"
        '
        'qtxtFunctionFrom1
        '
        Me.qtxtFunctionFrom1.AllowNegativeNumbers = False
        Me.qtxtFunctionFrom1.AssociateLabel = Nothing
        Me.qtxtFunctionFrom1.AssociateLabelAutoSize = False
        Me.qtxtFunctionFrom1.AssociateLabelHighlightOnFocus = False
        Me.qtxtFunctionFrom1.AssociateLabelPadding = 0
        Me.qtxtFunctionFrom1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFunctionFrom1.AssociateLabelText = Nothing
        Me.qtxtFunctionFrom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionFrom1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFunctionFrom1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFunctionFrom1.ChangeBackColorOnFocus = True
        Me.qtxtFunctionFrom1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtFunctionFrom1.Editable = True
        Me.qtxtFunctionFrom1.EnforceLowerCase = False
        Me.qtxtFunctionFrom1.EnforceNormalCase = False
        Me.qtxtFunctionFrom1.EnforceUpperCase = False
        Me.qtxtFunctionFrom1.HasAssociateLabel = False
        Me.qtxtFunctionFrom1.Location = New System.Drawing.Point(124, 194)
        Me.qtxtFunctionFrom1.MaxLength = 4
        Me.qtxtFunctionFrom1.MoneyPrecision = 2
        Me.qtxtFunctionFrom1.Name = "qtxtFunctionFrom1"
        Me.qtxtFunctionFrom1.Size = New System.Drawing.Size(46, 20)
        Me.qtxtFunctionFrom1.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtFunctionFrom1.StripTabsFromClipboardText = True
        Me.qtxtFunctionFrom1.TabIndex = 29
        '
        'qtxtCatTo10
        '
        Me.qtxtCatTo10.AllowNegativeNumbers = False
        Me.qtxtCatTo10.AssociateLabel = Nothing
        Me.qtxtCatTo10.AssociateLabelAutoSize = False
        Me.qtxtCatTo10.AssociateLabelHighlightOnFocus = False
        Me.qtxtCatTo10.AssociateLabelPadding = 0
        Me.qtxtCatTo10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtCatTo10.AssociateLabelText = Nothing
        Me.qtxtCatTo10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatTo10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatTo10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCatTo10.ChangeBackColorOnFocus = True
        Me.qtxtCatTo10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtCatTo10.Editable = True
        Me.qtxtCatTo10.EnforceLowerCase = False
        Me.qtxtCatTo10.EnforceNormalCase = False
        Me.qtxtCatTo10.EnforceUpperCase = False
        Me.qtxtCatTo10.HasAssociateLabel = False
        Me.qtxtCatTo10.Location = New System.Drawing.Point(799, 157)
        Me.qtxtCatTo10.MaxLength = 2
        Me.qtxtCatTo10.MoneyPrecision = 2
        Me.qtxtCatTo10.Name = "qtxtCatTo10"
        Me.qtxtCatTo10.Size = New System.Drawing.Size(29, 20)
        Me.qtxtCatTo10.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtCatTo10.StripTabsFromClipboardText = True
        Me.qtxtCatTo10.TabIndex = 28
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(790, 160)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(10, 13)
        Me.Label9.TabIndex = 288
        Me.Label9.Text = "-"
        '
        'qtxtCatFrom10
        '
        Me.qtxtCatFrom10.AllowNegativeNumbers = False
        Me.qtxtCatFrom10.AssociateLabel = Nothing
        Me.qtxtCatFrom10.AssociateLabelAutoSize = False
        Me.qtxtCatFrom10.AssociateLabelHighlightOnFocus = False
        Me.qtxtCatFrom10.AssociateLabelPadding = 0
        Me.qtxtCatFrom10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtCatFrom10.AssociateLabelText = Nothing
        Me.qtxtCatFrom10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatFrom10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatFrom10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCatFrom10.ChangeBackColorOnFocus = True
        Me.qtxtCatFrom10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtCatFrom10.Editable = True
        Me.qtxtCatFrom10.EnforceLowerCase = False
        Me.qtxtCatFrom10.EnforceNormalCase = False
        Me.qtxtCatFrom10.EnforceUpperCase = False
        Me.qtxtCatFrom10.HasAssociateLabel = False
        Me.qtxtCatFrom10.Location = New System.Drawing.Point(763, 157)
        Me.qtxtCatFrom10.MaxLength = 2
        Me.qtxtCatFrom10.MoneyPrecision = 2
        Me.qtxtCatFrom10.Name = "qtxtCatFrom10"
        Me.qtxtCatFrom10.Size = New System.Drawing.Size(29, 20)
        Me.qtxtCatFrom10.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtCatFrom10.StripTabsFromClipboardText = True
        Me.qtxtCatFrom10.TabIndex = 27
        '
        'qtxtCatTo9
        '
        Me.qtxtCatTo9.AllowNegativeNumbers = False
        Me.qtxtCatTo9.AssociateLabel = Nothing
        Me.qtxtCatTo9.AssociateLabelAutoSize = False
        Me.qtxtCatTo9.AssociateLabelHighlightOnFocus = False
        Me.qtxtCatTo9.AssociateLabelPadding = 0
        Me.qtxtCatTo9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtCatTo9.AssociateLabelText = Nothing
        Me.qtxtCatTo9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatTo9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatTo9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCatTo9.ChangeBackColorOnFocus = True
        Me.qtxtCatTo9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtCatTo9.Editable = True
        Me.qtxtCatTo9.EnforceLowerCase = False
        Me.qtxtCatTo9.EnforceNormalCase = False
        Me.qtxtCatTo9.EnforceUpperCase = False
        Me.qtxtCatTo9.HasAssociateLabel = False
        Me.qtxtCatTo9.Location = New System.Drawing.Point(728, 157)
        Me.qtxtCatTo9.MaxLength = 2
        Me.qtxtCatTo9.MoneyPrecision = 2
        Me.qtxtCatTo9.Name = "qtxtCatTo9"
        Me.qtxtCatTo9.Size = New System.Drawing.Size(29, 20)
        Me.qtxtCatTo9.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtCatTo9.StripTabsFromClipboardText = True
        Me.qtxtCatTo9.TabIndex = 26
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(719, 160)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(10, 13)
        Me.Label10.TabIndex = 285
        Me.Label10.Text = "-"
        '
        'qtxtCatFrom9
        '
        Me.qtxtCatFrom9.AllowNegativeNumbers = False
        Me.qtxtCatFrom9.AssociateLabel = Nothing
        Me.qtxtCatFrom9.AssociateLabelAutoSize = False
        Me.qtxtCatFrom9.AssociateLabelHighlightOnFocus = False
        Me.qtxtCatFrom9.AssociateLabelPadding = 0
        Me.qtxtCatFrom9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtCatFrom9.AssociateLabelText = Nothing
        Me.qtxtCatFrom9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatFrom9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatFrom9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCatFrom9.ChangeBackColorOnFocus = True
        Me.qtxtCatFrom9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtCatFrom9.Editable = True
        Me.qtxtCatFrom9.EnforceLowerCase = False
        Me.qtxtCatFrom9.EnforceNormalCase = False
        Me.qtxtCatFrom9.EnforceUpperCase = False
        Me.qtxtCatFrom9.HasAssociateLabel = False
        Me.qtxtCatFrom9.Location = New System.Drawing.Point(692, 157)
        Me.qtxtCatFrom9.MaxLength = 2
        Me.qtxtCatFrom9.MoneyPrecision = 2
        Me.qtxtCatFrom9.Name = "qtxtCatFrom9"
        Me.qtxtCatFrom9.Size = New System.Drawing.Size(29, 20)
        Me.qtxtCatFrom9.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtCatFrom9.StripTabsFromClipboardText = True
        Me.qtxtCatFrom9.TabIndex = 25
        '
        'qtxtCatTo8
        '
        Me.qtxtCatTo8.AllowNegativeNumbers = False
        Me.qtxtCatTo8.AssociateLabel = Nothing
        Me.qtxtCatTo8.AssociateLabelAutoSize = False
        Me.qtxtCatTo8.AssociateLabelHighlightOnFocus = False
        Me.qtxtCatTo8.AssociateLabelPadding = 0
        Me.qtxtCatTo8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtCatTo8.AssociateLabelText = Nothing
        Me.qtxtCatTo8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatTo8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatTo8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCatTo8.ChangeBackColorOnFocus = True
        Me.qtxtCatTo8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtCatTo8.Editable = True
        Me.qtxtCatTo8.EnforceLowerCase = False
        Me.qtxtCatTo8.EnforceNormalCase = False
        Me.qtxtCatTo8.EnforceUpperCase = False
        Me.qtxtCatTo8.HasAssociateLabel = False
        Me.qtxtCatTo8.Location = New System.Drawing.Point(657, 157)
        Me.qtxtCatTo8.MaxLength = 2
        Me.qtxtCatTo8.MoneyPrecision = 2
        Me.qtxtCatTo8.Name = "qtxtCatTo8"
        Me.qtxtCatTo8.Size = New System.Drawing.Size(29, 20)
        Me.qtxtCatTo8.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtCatTo8.StripTabsFromClipboardText = True
        Me.qtxtCatTo8.TabIndex = 24
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(648, 160)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(10, 13)
        Me.Label11.TabIndex = 282
        Me.Label11.Text = "-"
        '
        'qtxtCatFrom8
        '
        Me.qtxtCatFrom8.AllowNegativeNumbers = False
        Me.qtxtCatFrom8.AssociateLabel = Nothing
        Me.qtxtCatFrom8.AssociateLabelAutoSize = False
        Me.qtxtCatFrom8.AssociateLabelHighlightOnFocus = False
        Me.qtxtCatFrom8.AssociateLabelPadding = 0
        Me.qtxtCatFrom8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtCatFrom8.AssociateLabelText = Nothing
        Me.qtxtCatFrom8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatFrom8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatFrom8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCatFrom8.ChangeBackColorOnFocus = True
        Me.qtxtCatFrom8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtCatFrom8.Editable = True
        Me.qtxtCatFrom8.EnforceLowerCase = False
        Me.qtxtCatFrom8.EnforceNormalCase = False
        Me.qtxtCatFrom8.EnforceUpperCase = False
        Me.qtxtCatFrom8.HasAssociateLabel = False
        Me.qtxtCatFrom8.Location = New System.Drawing.Point(621, 157)
        Me.qtxtCatFrom8.MaxLength = 2
        Me.qtxtCatFrom8.MoneyPrecision = 2
        Me.qtxtCatFrom8.Name = "qtxtCatFrom8"
        Me.qtxtCatFrom8.Size = New System.Drawing.Size(29, 20)
        Me.qtxtCatFrom8.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtCatFrom8.StripTabsFromClipboardText = True
        Me.qtxtCatFrom8.TabIndex = 23
        '
        'qtxtCatTo7
        '
        Me.qtxtCatTo7.AllowNegativeNumbers = False
        Me.qtxtCatTo7.AssociateLabel = Nothing
        Me.qtxtCatTo7.AssociateLabelAutoSize = False
        Me.qtxtCatTo7.AssociateLabelHighlightOnFocus = False
        Me.qtxtCatTo7.AssociateLabelPadding = 0
        Me.qtxtCatTo7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtCatTo7.AssociateLabelText = Nothing
        Me.qtxtCatTo7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatTo7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCatTo7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCatTo7.ChangeBackColorOnFocus = True
        Me.qtxtCatTo7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.qtxtCatTo7.Editable = True
        Me.qtxtCatTo7.EnforceLowerCase = False
        Me.qtxtCatTo7.EnforceNormalCase = False
        Me.qtxtCatTo7.EnforceUpperCase = False
        Me.qtxtCatTo7.HasAssociateLabel = False
        Me.qtxtCatTo7.Location = New System.Drawing.Point(586, 157)
        Me.qtxtCatTo7.MaxLength = 2
        Me.qtxtCatTo7.MoneyPrecision = 2
        Me.qtxtCatTo7.Name = "qtxtCatTo7"
        Me.qtxtCatTo7.Size = New System.Drawing.Size(29, 20)
        Me.qtxtCatTo7.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtCatTo7.StripTabsFromClipboardText = True
        Me.qtxtCatTo7.TabIndex = 22
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(577, 160)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(10, 13)
        Me.Label12.TabIndex = 279
        Me.Label12.Text = "-"
        '
        'qtxtCatFrom7
        '
        Me.qtxtCatFrom7.AllowNegativeNumbers = False
        Me.qtxtCatFrom7.AssociateLabel = Nothing
        Me.qtxtCatFrom7.AssociateLabelAutoSize = False
        Me.qtxtCatFrom7.AssociateLabelHighlightOnFocus = False
        Me.qtxtCatFrom7.AssociateLabelPadding = 0
        Me.qtxtCatFrom7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtCatFrom7.AssociateLabelText = Nothing
    End Sub

End Class
