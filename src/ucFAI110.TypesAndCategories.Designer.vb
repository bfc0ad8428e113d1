Partial Class ucFAI110
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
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
        Me.qtxtType4_09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType4_09.AssociateLabelText = Nothing
        Me.qtxtType4_09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType4_09.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_09.ChangeBackColorOnFocus = True
        Me.qtxtType4_09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtType4_08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType4_08.AssociateLabelText = Nothing
        Me.qtxtType4_08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType4_08.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_08.ChangeBackColorOnFocus = True
        Me.qtxtType4_08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtType4_07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType4_07.AssociateLabelText = Nothing
        Me.qtxtType4_07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType4_07.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_07.ChangeBackColorOnFocus = True
        Me.qtxtType4_07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtType4_06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType4_06.AssociateLabelText = Nothing
        Me.qtxtType4_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType4_06.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_06.ChangeBackColorOnFocus = True
        Me.qtxtType4_06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtType4_05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType4_05.AssociateLabelText = Nothing
        Me.qtxtType4_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType4_05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_05.ChangeBackColorOnFocus = True
        Me.qtxtType4_05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtType4_04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType4_04.AssociateLabelText = Nothing
        Me.qtxtType4_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType4_04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_04.ChangeBackColorOnFocus = True
        Me.qtxtType4_04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtType4_03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType4_03.AssociateLabelText = Nothing
        Me.qtxtType4_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType4_03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_03.ChangeBackColorOnFocus = True
        Me.qtxtType4_03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtType4_02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType4_02.AssociateLabelText = Nothing
        Me.qtxtType4_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType4_02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_02.ChangeBackColorOnFocus = True
        Me.qtxtType4_02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtType4_01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType4_01.AssociateLabelText = Nothing
        Me.qtxtType4_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType4_01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType4_01.ChangeBackColorOnFocus = True
        Me.qtxtType4_01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.grpType3.Location = New System.Drawing.Point(307, 110)
        Me.grpType3.Name = "grpType3"
        Me.grpType3.Size = New System.Drawing.Size(557, 39)
        Me.grpType3.TabIndex = 262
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
        Me.qtxtType3_10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType3_10.AssociateLabelText = Nothing
        Me.qtxtType3_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType3_10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_10.ChangeBackColorOnFocus = True
        Me.qtxtType3_10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtType3_09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType3_09.AssociateLabelText = Nothing
        Me.qtxtType3_09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType3_09.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_09.ChangeBackColorOnFocus = True
        Me.qtxtType3_09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtType3_08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType3_08.AssociateLabelText = Nothing
        Me.qtxtType3_08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType3_08.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_08.ChangeBackColorOnFocus = True
        Me.qtxtType3_08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtType3_07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType3_07.AssociateLabelText = Nothing
        Me.qtxtType3_07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType3_07.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_07.ChangeBackColorOnFocus = True
        Me.qtxtType3_07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtType3_06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType3_06.AssociateLabelText = Nothing
        Me.qtxtType3_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType3_06.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_06.ChangeBackColorOnFocus = True
        Me.qtxtType3_06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtType3_05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType3_05.AssociateLabelText = Nothing
        Me.qtxtType3_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType3_05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_05.ChangeBackColorOnFocus = True
        Me.qtxtType3_05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtType3_04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType3_04.AssociateLabelText = Nothing
        Me.qtxtType3_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType3_04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_04.ChangeBackColorOnFocus = True
        Me.qtxtType3_04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtType3_03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType3_03.AssociateLabelText = Nothing
        Me.qtxtType3_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType3_03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_03.ChangeBackColorOnFocus = True
        Me.qtxtType3_03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtType3_02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType3_02.AssociateLabelText = Nothing
        Me.qtxtType3_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType3_02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_02.ChangeBackColorOnFocus = True
        Me.qtxtType3_02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtType3_01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType3_01.AssociateLabelText = Nothing
        Me.qtxtType3_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType3_01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType3_01.ChangeBackColorOnFocus = True
        Me.qtxtType3_01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        'lblReptName
        '
        Me.lblReptName.AutoSize = True
        Me.lblReptName.Location = New System.Drawing.Point(251, 16)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(68, 13)
        Me.lblReptName.TabIndex = 248
        Me.lblReptName.Text = "Report Title :"
        '
        'qcboCat4
        '
        Me.qcboCat4.AssociateLabel = Nothing
        Me.qcboCat4.AssociateLabelAutoSize = False
        Me.qcboCat4.AssociateLabelHighlightOnFocus = False
        Me.qcboCat4.AssociateLabelPadding = 0
        Me.qcboCat4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qcboCat4.AssociateLabelText = Nothing
        Me.qcboCat4.BackColor = System.Drawing.Color.White
        Me.qcboCat4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboCat4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboCat4.Editable = True
        Me.qcboCat4.FormattingEnabled = True
        Me.qcboCat4.GrowOnGotFocus = False
        Me.qcboCat4.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qNone
        Me.qcboCat4.HasAssociateLabel = False
        Me.qcboCat4.IsMasterFile = False
        Me.qcboCat4.Items.AddRange(New Object() {"1 - Report only", "2 - Update and report"})
        Me.qcboCat4.Location = New System.Drawing.Point(71, 161)
        Me.qcboCat4.Name = "qcboCat4"
        Me.qcboCat4.Size = New System.Drawing.Size(230, 21)
        Me.qcboCat4.TabIndex = 8
        '
        'qtxtReportName
        '
        Me.qtxtReportName.AllowNegativeNumbers = False
        Me.qtxtReportName.AssociateLabel = Nothing
        Me.qtxtReportName.AssociateLabelAutoSize = False
        Me.qtxtReportName.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportName.AssociateLabelPadding = 0
        Me.qtxtReportName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtReportName.AssociateLabelText = Nothing
        Me.qtxtReportName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportName.ChangeBackColorOnFocus = True
        Me.qtxtReportName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
        Me.qtxtReportName.Editable = True
        Me.qtxtReportName.EnforceLowerCase = False
        Me.qtxtReportName.EnforceNormalCase = False
        Me.qtxtReportName.EnforceUpperCase = False
        Me.qtxtReportName.HasAssociateLabel = False
        Me.qtxtReportName.Location = New System.Drawing.Point(335, 12)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = 2
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReportName.TabIndex = 1
        '
        'qcboCat5
        '
        Me.qcboCat5.AssociateLabel = Nothing
        Me.qcboCat5.AssociateLabelAutoSize = False
        Me.qcboCat5.AssociateLabelHighlightOnFocus = False
        Me.qcboCat5.AssociateLabelPadding = 0
        Me.qcboCat5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qcboCat5.AssociateLabelText = Nothing
        Me.qcboCat5.BackColor = System.Drawing.Color.White
        Me.qcboCat5.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboCat5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboCat5.Editable = True
        Me.qcboCat5.FormattingEnabled = True
        Me.qcboCat5.GrowOnGotFocus = False
        Me.qcboCat5.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qNone
        Me.qcboCat5.HasAssociateLabel = False
        Me.qcboCat5.IsMasterFile = False
        Me.qcboCat5.Items.AddRange(New Object() {"1 - Report only", "2 - Update and report"})
        Me.qcboCat5.Location = New System.Drawing.Point(71, 200)
        Me.qcboCat5.Name = "qcboCat5"
        Me.qcboCat5.Size = New System.Drawing.Size(230, 21)
        Me.qcboCat5.TabIndex = 10
        '
        'qcboCat3
        '
        Me.qcboCat3.AssociateLabel = Nothing
        Me.qcboCat3.AssociateLabelAutoSize = False
        Me.qcboCat3.AssociateLabelHighlightOnFocus = False
        Me.qcboCat3.AssociateLabelPadding = 0
        Me.qcboCat3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qcboCat3.AssociateLabelText = Nothing
        Me.qcboCat3.BackColor = System.Drawing.Color.White
        Me.qcboCat3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboCat3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboCat3.Editable = True
        Me.qcboCat3.FormattingEnabled = True
        Me.qcboCat3.GrowOnGotFocus = False
        Me.qcboCat3.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qNone
        Me.qcboCat3.HasAssociateLabel = False
        Me.qcboCat3.IsMasterFile = False
        Me.qcboCat3.Items.AddRange(New Object() {"1 - Report only", "2 - Update and report"})
        Me.qcboCat3.Location = New System.Drawing.Point(71, 122)
        Me.qcboCat3.Name = "qcboCat3"
        Me.qcboCat3.Size = New System.Drawing.Size(230, 21)
        Me.qcboCat3.TabIndex = 6
        '
        'qcboCat2
        '
        Me.qcboCat2.AssociateLabel = Nothing
        Me.qcboCat2.AssociateLabelAutoSize = False
        Me.qcboCat2.AssociateLabelHighlightOnFocus = False
        Me.qcboCat2.AssociateLabelPadding = 0
        Me.qcboCat2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qcboCat2.AssociateLabelText = Nothing
        Me.qcboCat2.BackColor = System.Drawing.Color.White
        Me.qcboCat2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboCat2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboCat2.Editable = True
        Me.qcboCat2.FormattingEnabled = True
        Me.qcboCat2.GrowOnGotFocus = False
        Me.qcboCat2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qNone
        Me.qcboCat2.HasAssociateLabel = False
        Me.qcboCat2.IsMasterFile = False
        Me.qcboCat2.Items.AddRange(New Object() {"1 - Report only", "2 - Update and report"})
        Me.qcboCat2.Location = New System.Drawing.Point(71, 83)
        Me.qcboCat2.Name = "qcboCat2"
        Me.qcboCat2.Size = New System.Drawing.Size(230, 21)
        Me.qcboCat2.TabIndex = 4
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
        Me.grpType2.Location = New System.Drawing.Point(307, 71)
        Me.grpType2.Name = "grpType2"
        Me.grpType2.Size = New System.Drawing.Size(557, 39)
        Me.grpType2.TabIndex = 261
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
        Me.qtxtType2_10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType2_10.AssociateLabelText = Nothing
        Me.qtxtType2_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType2_10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_10.ChangeBackColorOnFocus = True
        Me.qtxtType2_10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtType2_09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType2_09.AssociateLabelText = Nothing
        Me.qtxtType2_09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType2_09.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_09.ChangeBackColorOnFocus = True
        Me.qtxtType2_09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtType2_08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType2_08.AssociateLabelText = Nothing
        Me.qtxtType2_08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType2_08.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_08.ChangeBackColorOnFocus = True
        Me.qtxtType2_08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtType2_07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType2_07.AssociateLabelText = Nothing
        Me.qtxtType2_07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType2_07.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_07.ChangeBackColorOnFocus = True
        Me.qtxtType2_07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtType2_06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType2_06.AssociateLabelText = Nothing
        Me.qtxtType2_06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType2_06.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_06.ChangeBackColorOnFocus = True
        Me.qtxtType2_06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtType2_05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType2_05.AssociateLabelText = Nothing
        Me.qtxtType2_05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType2_05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_05.ChangeBackColorOnFocus = True
        Me.qtxtType2_05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtType2_04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType2_04.AssociateLabelText = Nothing
        Me.qtxtType2_04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType2_04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_04.ChangeBackColorOnFocus = True
        Me.qtxtType2_04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtType2_03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType2_03.AssociateLabelText = Nothing
        Me.qtxtType2_03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType2_03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_03.ChangeBackColorOnFocus = True
        Me.qtxtType2_03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtType2_02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType2_02.AssociateLabelText = Nothing
        Me.qtxtType2_02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType2_02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_02.ChangeBackColorOnFocus = True
        Me.qtxtType2_02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtType2_01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qLeft
        Me.qtxtType2_01.AssociateLabelText = Nothing
        Me.qtxtType2_01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType2_01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType2_01.ChangeBackColorOnFocus = True
        Me.qtxtType2_01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
    End Sub

End Class
