Partial Class ucFAI110
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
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
        Me.grpSite.Location = New System.Drawing.Point(181, 233)
        Me.grpSite.Name = "grpSite"
        Me.grpSite.Size = New System.Drawing.Size(513, 39)
        Me.grpSite.TabIndex = 254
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
        Me.qbtnSiteSel.Location = New System.Drawing.Point(9, 12)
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
        Me.qtxtSite10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TextAny
        Me.qtxtSite10.Editable = False
        Me.qtxtSite10.EnforceLowerCase = False
        Me.qtxtSite10.EnforceNormalCase = False
        Me.qtxtSite10.EnforceUpperCase = False
        Me.qtxtSite10.HasAssociateLabel = False
        Me.qtxtSite10.Location = New System.Drawing.Point(467, 12)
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
        Me.qtxtSite09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TextAny
        Me.qtxtSite09.Editable = False
        Me.qtxtSite09.EnforceLowerCase = False
        Me.qtxtSite09.EnforceNormalCase = False
        Me.qtxtSite09.EnforceUpperCase = False
        Me.qtxtSite09.HasAssociateLabel = False
        Me.qtxtSite09.Location = New System.Drawing.Point(423, 12)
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
        Me.qtxtSite08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TextAny
        Me.qtxtSite08.Editable = False
        Me.qtxtSite08.EnforceLowerCase = False
        Me.qtxtSite08.EnforceNormalCase = False
        Me.qtxtSite08.EnforceUpperCase = False
        Me.qtxtSite08.HasAssociateLabel = False
        Me.qtxtSite08.Location = New System.Drawing.Point(379, 12)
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
        Me.qtxtSite07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TextAny
        Me.qtxtSite07.Editable = False
        Me.qtxtSite07.EnforceLowerCase = False
        Me.qtxtSite07.EnforceNormalCase = False
        Me.qtxtSite07.EnforceUpperCase = False
        Me.qtxtSite07.HasAssociateLabel = False
        Me.qtxtSite07.Location = New System.Drawing.Point(335, 12)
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
        Me.qtxtSite06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TextAny
        Me.qtxtSite06.Editable = False
        Me.qtxtSite06.EnforceLowerCase = False
        Me.qtxtSite06.EnforceNormalCase = False
        Me.qtxtSite06.EnforceUpperCase = False
        Me.qtxtSite06.HasAssociateLabel = False
        Me.qtxtSite06.Location = New System.Drawing.Point(291, 12)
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
        Me.qtxtSite05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TextAny
        Me.qtxtSite05.Editable = False
        Me.qtxtSite05.EnforceLowerCase = False
        Me.qtxtSite05.EnforceNormalCase = False
        Me.qtxtSite05.EnforceUpperCase = False
        Me.qtxtSite05.HasAssociateLabel = False
        Me.qtxtSite05.Location = New System.Drawing.Point(247, 12)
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
        Me.qtxtSite04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TextAny
        Me.qtxtSite04.Editable = False
        Me.qtxtSite04.EnforceLowerCase = False
        Me.qtxtSite04.EnforceNormalCase = False
        Me.qtxtSite04.EnforceUpperCase = False
        Me.qtxtSite04.HasAssociateLabel = False
        Me.qtxtSite04.Location = New System.Drawing.Point(203, 12)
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
        Me.qtxtSite03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TextAny
        Me.qtxtSite03.Editable = False
        Me.qtxtSite03.EnforceLowerCase = False
        Me.qtxtSite03.EnforceNormalCase = False
        Me.qtxtSite03.EnforceUpperCase = False
        Me.qtxtSite03.HasAssociateLabel = False
        Me.qtxtSite03.Location = New System.Drawing.Point(159, 12)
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
        Me.qtxtSite02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TextAny
        Me.qtxtSite02.Editable = False
        Me.qtxtSite02.EnforceLowerCase = False
        Me.qtxtSite02.EnforceNormalCase = False
        Me.qtxtSite02.EnforceUpperCase = False
        Me.qtxtSite02.HasAssociateLabel = False
        Me.qtxtSite02.Location = New System.Drawing.Point(115, 12)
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
        Me.qtxtSite01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TextAny
        Me.qtxtSite01.Editable = False
        Me.qtxtSite01.EnforceLowerCase = False
        Me.qtxtSite01.EnforceNormalCase = False
        Me.qtxtSite01.EnforceUpperCase = False
        Me.qtxtSite01.HasAssociateLabel = False
        Me.qtxtSite01.Location = New System.Drawing.Point(69, 12)
        Me.qtxtSite01.MaxLength = 4
        Me.qtxtSite01.MoneyPrecision = 2
        Me.qtxtSite01.Name = "qtxtSite01"
        Me.qtxtSite01.ReadOnly = True
        Me.qtxtSite01.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite01.TabIndex = 234
        Me.qtxtSite01.TabStop = False
        '
        'lblCat1
        '
        Me.lblCat1.AutoSize = True
        Me.lblCat1.Location = New System.Drawing.Point(10, 48)
        Me.lblCat1.Name = "lblCat1"
        Me.lblCat1.Size = New System.Drawing.Size(55, 13)
        Me.lblCat1.TabIndex = 249
        Me.lblCat1.Text = "Category :"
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
        Me.qcboCat1.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.ShowAll
        Me.qcboCat1.HasAssociateLabel = False
        Me.qcboCat1.IsMasterFile = False
        Me.qcboCat1.Items.AddRange(New Object() {"1 - Report only", "2 - Update and report"})
        Me.qcboCat1.Location = New System.Drawing.Point(71, 44)
        Me.qcboCat1.Name = "qcboCat1"
        Me.qcboCat1.Size = New System.Drawing.Size(230, 21)
        Me.qcboCat1.TabIndex = 2
        '
        'lblCat4
        '
        Me.lblCat4.AutoSize = True
        Me.lblCat4.Location = New System.Drawing.Point(10, 165)
        Me.lblCat4.Name = "lblCat4"
        Me.lblCat4.Size = New System.Drawing.Size(55, 13)
        Me.lblCat4.TabIndex = 252
        Me.lblCat4.Text = "Category :"
        '
        'lblCat5
        '
        Me.lblCat5.AutoSize = True
        Me.lblCat5.Location = New System.Drawing.Point(10, 204)
        Me.lblCat5.Name = "lblCat5"
        Me.lblCat5.Size = New System.Drawing.Size(55, 13)
        Me.lblCat5.TabIndex = 253
        Me.lblCat5.Text = "Category :"
        '
        'lblCat2
        '
        Me.lblCat2.AutoSize = True
        Me.lblCat2.Location = New System.Drawing.Point(10, 87)
        Me.lblCat2.Name = "lblCat2"
        Me.lblCat2.Size = New System.Drawing.Size(55, 13)
        Me.lblCat2.TabIndex = 250
        Me.lblCat2.Text = "Category :"
        '
        'lblCat3
        '
        Me.lblCat3.AutoSize = True
        Me.lblCat3.Location = New System.Drawing.Point(10, 126)
        Me.lblCat3.Name = "lblCat3"
        Me.lblCat3.Size = New System.Drawing.Size(55, 13)
        Me.lblCat3.TabIndex = 251
        Me.lblCat3.Text = "Category :"
        '
        'ucFAI110
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucFAI110"
        Me.Size = New System.Drawing.Size(910, 490)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.grpRoom.ResumeLayout(False)
        Me.grpRoom.PerformLayout()
        Me.grpBuilding.ResumeLayout(False)
        Me.grpBuilding.PerformLayout()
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
        Me.ResumeLayout(False)

    End Sub
End Class
