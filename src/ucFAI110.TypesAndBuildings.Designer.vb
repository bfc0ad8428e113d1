Partial Class ucFAI110
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.qtxtBldg07.AssociateLabelHighlightOnFocus = False
        Me.qtxtBldg07.AssociateLabelPadding = 0
        Me.qtxtBldg07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBldg07.AssociateLabelText = Nothing
        Me.qtxtBldg07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBldg07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBldg07.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBldg07.ChangeBackColorOnFocus = True
        Me.qtxtBldg07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtBldg07.Editable = False
        Me.qtxtBldg07.EnforceLowerCase = False
        Me.qtxtBldg07.EnforceNormalCase = False
        Me.qtxtBldg07.EnforceUpperCase = False
        Me.qtxtBldg07.HasAssociateLabel = False
        Me.qtxtBldg07.Location = New System.Drawing.Point(473, 15)
        Me.qtxtBldg07.MaxLength = 8
        Me.qtxtBldg07.MoneyPrecision = 2
        Me.qtxtBldg07.Name = "qtxtBldg07"
        Me.qtxtBldg07.ReadOnly = True
        Me.qtxtBldg07.Size = New System.Drawing.Size(68, 20)
        Me.qtxtBldg07.TabIndex = 241
        Me.qtxtBldg07.TabStop = False
        '
        'qtxtBldg06
        '
        Me.qtxtBldg06.AllowNegativeNumbers = False
        Me.qtxtBldg06.AssociateLabel = Nothing
        Me.qtxtBldg06.AssociateLabelAutoSize = False
        Me.qtxtBldg06.AssociateLabelHighlightOnFocus = False
        Me.qtxtBldg06.AssociateLabelPadding = 0
        Me.qtxtBldg06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBldg06.AssociateLabelText = Nothing
        Me.qtxtBldg06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBldg06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBldg06.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBldg06.ChangeBackColorOnFocus = True
        Me.qtxtBldg06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtBldg06.Editable = False
        Me.qtxtBldg06.EnforceLowerCase = False
        Me.qtxtBldg06.EnforceNormalCase = False
        Me.qtxtBldg06.EnforceUpperCase = False
        Me.qtxtBldg06.HasAssociateLabel = False
        Me.qtxtBldg06.Location = New System.Drawing.Point(405, 15)
        Me.qtxtBldg06.MaxLength = 8
        Me.qtxtBldg06.MoneyPrecision = 2
        Me.qtxtBldg06.Name = "qtxtBldg06"
        Me.qtxtBldg06.ReadOnly = True
        Me.qtxtBldg06.Size = New System.Drawing.Size(68, 20)
        Me.qtxtBldg06.TabIndex = 240
        Me.qtxtBldg06.TabStop = False
        '
        'qtxtBldg05
        '
        Me.qtxtBldg05.AllowNegativeNumbers = False
        Me.qtxtBldg05.AssociateLabel = Nothing
        Me.qtxtBldg05.AssociateLabelAutoSize = False
        Me.qtxtBldg05.AssociateLabelHighlightOnFocus = False
        Me.qtxtBldg05.AssociateLabelPadding = 0
        Me.qtxtBldg05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBldg05.AssociateLabelText = Nothing
        Me.qtxtBldg05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBldg05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBldg05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBldg05.ChangeBackColorOnFocus = True
        Me.qtxtBldg05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtBldg05.Editable = False
        Me.qtxtBldg05.EnforceLowerCase = False
        Me.qtxtBldg05.EnforceNormalCase = False
        Me.qtxtBldg05.EnforceUpperCase = False
        Me.qtxtBldg05.HasAssociateLabel = False
        Me.qtxtBldg05.Location = New System.Drawing.Point(337, 15)
        Me.qtxtBldg05.MaxLength = 8
        Me.qtxtBldg05.MoneyPrecision = 2
        Me.qtxtBldg05.Name = "qtxtBldg05"
        Me.qtxtBldg05.ReadOnly = True
        Me.qtxtBldg05.Size = New System.Drawing.Size(68, 20)
        Me.qtxtBldg05.TabIndex = 239
        Me.qtxtBldg05.TabStop = False
        '
        'qtxtBldg04
        '
        Me.qtxtBldg04.AllowNegativeNumbers = False
        Me.qtxtBldg04.AssociateLabel = Nothing
        Me.qtxtBldg04.AssociateLabelAutoSize = False
        Me.qtxtBldg04.AssociateLabelHighlightOnFocus = False
        Me.qtxtBldg04.AssociateLabelPadding = 0
        Me.qtxtBldg04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBldg04.AssociateLabelText = Nothing
        Me.qtxtBldg04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBldg04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBldg04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBldg04.ChangeBackColorOnFocus = True
        Me.qtxtBldg04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtBldg04.Editable = False
        Me.qtxtBldg04.EnforceLowerCase = False
        Me.qtxtBldg04.EnforceNormalCase = False
        Me.qtxtBldg04.EnforceUpperCase = False
        Me.qtxtBldg04.HasAssociateLabel = False
        Me.qtxtBldg04.Location = New System.Drawing.Point(269, 15)
        Me.qtxtBldg04.MaxLength = 8
        Me.qtxtBldg04.MoneyPrecision = 2
        Me.qtxtBldg04.Name = "qtxtBldg04"
        Me.qtxtBldg04.ReadOnly = True
        Me.qtxtBldg04.Size = New System.Drawing.Size(68, 20)
        Me.qtxtBldg04.TabIndex = 238
        Me.qtxtBldg04.TabStop = False
        '
        'qtxtBldg03
        '
        Me.qtxtBldg03.AllowNegativeNumbers = False
        Me.qtxtBldg03.AssociateLabel = Nothing
        Me.qtxtBldg03.AssociateLabelAutoSize = False
        Me.qtxtBldg03.AssociateLabelHighlightOnFocus = False
        Me.qtxtBldg03.AssociateLabelPadding = 0
        Me.qtxtBldg03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBldg03.AssociateLabelText = Nothing
        Me.qtxtBldg03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBldg03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBldg03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBldg03.ChangeBackColorOnFocus = True
        Me.qtxtBldg03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtBldg03.Editable = False
        Me.qtxtBldg03.EnforceLowerCase = False
        Me.qtxtBldg03.EnforceNormalCase = False
        Me.qtxtBldg03.EnforceUpperCase = False
        Me.qtxtBldg03.HasAssociateLabel = False
        Me.qtxtBldg03.Location = New System.Drawing.Point(201, 15)
        Me.qtxtBldg03.MaxLength = 8
        Me.qtxtBldg03.MoneyPrecision = 2
        Me.qtxtBldg03.Name = "qtxtBldg03"
        Me.qtxtBldg03.ReadOnly = True
        Me.qtxtBldg03.Size = New System.Drawing.Size(68, 20)
        Me.qtxtBldg03.TabIndex = 237
        Me.qtxtBldg03.TabStop = False
        '
        'qtxtBldg02
        '
        Me.qtxtBldg02.AllowNegativeNumbers = False
        Me.qtxtBldg02.AssociateLabel = Nothing
        Me.qtxtBldg02.AssociateLabelAutoSize = False
        Me.qtxtBldg02.AssociateLabelHighlightOnFocus = False
        Me.qtxtBldg02.AssociateLabelPadding = 0
        Me.qtxtBldg02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBldg02.AssociateLabelText = Nothing
        Me.qtxtBldg02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBldg02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBldg02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBldg02.ChangeBackColorOnFocus = True
        Me.qtxtBldg02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtBldg02.Editable = False
        Me.qtxtBldg02.EnforceLowerCase = False
        Me.qtxtBldg02.EnforceNormalCase = False
        Me.qtxtBldg02.EnforceUpperCase = False
        Me.qtxtBldg02.HasAssociateLabel = False
        Me.qtxtBldg02.Location = New System.Drawing.Point(133, 15)
        Me.qtxtBldg02.MaxLength = 8
        Me.qtxtBldg02.MoneyPrecision = 2
        Me.qtxtBldg02.Name = "qtxtBldg02"
        Me.qtxtBldg02.ReadOnly = True
        Me.qtxtBldg02.Size = New System.Drawing.Size(68, 20)
        Me.qtxtBldg02.TabIndex = 236
        Me.qtxtBldg02.TabStop = False
        '
        'qtxtBldg01
        '
        Me.qtxtBldg01.AllowNegativeNumbers = False
        Me.qtxtBldg01.AssociateLabel = Nothing
        Me.qtxtBldg01.AssociateLabelAutoSize = False
        Me.qtxtBldg01.AssociateLabelHighlightOnFocus = False
        Me.qtxtBldg01.AssociateLabelPadding = 0
        Me.qtxtBldg01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBldg01.AssociateLabelText = Nothing
        Me.qtxtBldg01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBldg01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBldg01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBldg01.ChangeBackColorOnFocus = True
        Me.qtxtBldg01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtBldg01.Editable = False
        Me.qtxtBldg01.EnforceLowerCase = False
        Me.qtxtBldg01.EnforceNormalCase = False
        Me.qtxtBldg01.EnforceUpperCase = False
        Me.qtxtBldg01.HasAssociateLabel = False
        Me.qtxtBldg01.Location = New System.Drawing.Point(65, 15)
        Me.qtxtBldg01.MaxLength = 8
        Me.qtxtBldg01.MoneyPrecision = 2
        Me.qtxtBldg01.Name = "qtxtBldg01"
        Me.qtxtBldg01.ReadOnly = True
        Me.qtxtBldg01.Size = New System.Drawing.Size(68, 20)
        Me.qtxtBldg01.TabIndex = 234
        Me.qtxtBldg01.TabStop = False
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
        Me.grpType5.Location = New System.Drawing.Point(307, 188)
        Me.grpType5.Name = "grpType5"
        Me.grpType5.Size = New System.Drawing.Size(557, 39)
        Me.grpType5.TabIndex = 264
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
        Me.qbtnTypeSel5.HighlightWidth = 1!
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
        Me.qtxtType5_10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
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
        Me.qtxtType5_09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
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
        Me.qtxtType5_08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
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
        Me.qtxtType5_07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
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
        Me.qtxtType5_06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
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
        Me.qtxtType5_05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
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
        Me.qtxtType5_04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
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
        Me.qtxtType5_03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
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
        Me.qtxtType5_02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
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
        Me.qtxtType5_01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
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
        Me.grpType1.Location = New System.Drawing.Point(307, 32)
        Me.grpType1.Name = "grpType1"
        Me.grpType1.Size = New System.Drawing.Size(557, 39)
        Me.grpType1.TabIndex = 260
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
        Me.qbtnTypeSel1.HighlightWidth = 1!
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
        Me.qtxtType1_10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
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
        Me.qtxtType1_09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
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
        Me.qtxtType1_08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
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
        Me.qtxtType1_07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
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
        Me.qtxtType1_06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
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
        Me.qtxtType1_05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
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
        Me.qtxtType1_04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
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
        Me.qtxtType1_03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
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
        Me.qtxtType1_02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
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
        Me.qtxtType1_01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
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
        Me.grpType4.Location = New System.Drawing.Point(307, 149)
        Me.grpType4.Name = "grpType4"
        Me.grpType4.Size = New System.Drawing.Size(557, 39)
        Me.grpType4.TabIndex = 263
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
        Me.qbtnTypeSel4.HighlightWidth = 1!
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
        Me.qtxtType4_10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtType4_10.Editable = False
        Me.qtxtType4_10.EnforceLowerCase = False
        Me.qtxtType4_10.EnforceNormalCase = False
        Me.qtxtType4_10.EnforceUpperCase = False
        Me.qtxtType4_10.HasAssociateLabel = False
        Me.qtxtType4_10.Location = New System.Drawing.Point(509, 13)

    End Sub

End Class
