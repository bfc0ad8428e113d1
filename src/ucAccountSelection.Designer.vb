Partial Class ucAccountSelection
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TeltanorLabel45 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtRangeTo12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRangeFrom12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel46 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtRangeTo11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRangeFrom11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.cboFieldName12 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.cboFieldName11 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel44 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel43 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtRangeTo10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRangeFrom10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel42 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtRangeTo09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRangeFrom09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel41 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtRangeTo08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRangeFrom08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel40 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtRangeTo07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRangeFrom07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel39 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtRangeTo06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRangeFrom06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel38 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtRangeTo05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRangeFrom05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel37 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtRangeTo04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRangeFrom04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel36 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtRangeTo03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRangeFrom03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel35 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtRangeTo02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRangeFrom02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel34 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtRangeTo01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRangeFrom01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel33 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.cboFieldName10 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.cboFieldName9 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.cboFieldName8 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.cboFieldName7 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.cboFieldName6 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.cboFieldName5 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.cboFieldName4 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.cboFieldName3 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.cboFieldName2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.btnLookup10 = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.btnLookup09 = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.cboFieldName1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.btnLookup08 = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.btnLookup07 = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.btnLookup06 = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.btnLookup05 = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.btnLookup04 = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.btnLookup03 = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.btnLookup02 = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.btnLookup01 = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.qacct10 = New TELTANORSystem.GUI.Controls.TELTANORAccountClass()
        Me.qacct09 = New TELTANORSystem.GUI.Controls.TELTANORAccountClass()
        Me.grpRangeSelect = New System.Windows.Forms.GroupBox()
        Me.qacct08 = New TELTANORSystem.GUI.Controls.TELTANORAccountClass()
        Me.qacct07 = New TELTANORSystem.GUI.Controls.TELTANORAccountClass()
        Me.qacct06 = New TELTANORSystem.GUI.Controls.TELTANORAccountClass()
        Me.grpAcctSelect = New System.Windows.Forms.GroupBox()
        Me.qacct05 = New TELTANORSystem.GUI.Controls.TELTANORAccountClass()
        Me.qacct04 = New TELTANORSystem.GUI.Controls.TELTANORAccountClass()
        Me.qacct03 = New TELTANORSystem.GUI.Controls.TELTANORAccountClass()
        Me.qacct02 = New TELTANORSystem.GUI.Controls.TELTANORAccountClass()
        Me.qacct01 = New TELTANORSystem.GUI.Controls.TELTANORAccountClass()
        Me.grpRangeSelect.SuspendLayout()
        Me.grpAcctSelect.SuspendLayout()
        Me.SuspendLayout()
        '
        'TeltanorLabel45
        '
        Me.TeltanorLabel45.AutoSize = True
        Me.TeltanorLabel45.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel45.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel45.BorderWidth = 1.3!
        Me.TeltanorLabel45.Location = New System.Drawing.Point(235, 333)
        Me.TeltanorLabel45.Name = "TeltanorLabel45"
        Me.TeltanorLabel45.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel45.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel45.TabIndex = 226
        Me.TeltanorLabel45.Text = "-"
        Me.TeltanorLabel45.WillDrawBorder = True
        '
        'txtRangeTo12
        '
        Me.txtRangeTo12.AllowNegativeNumbers = False
        Me.txtRangeTo12.AssociateLabel = Nothing
        Me.txtRangeTo12.AssociateLabelAutoSize = False
        Me.txtRangeTo12.AssociateLabelHighlightOnFocus = False
        Me.txtRangeTo12.AssociateLabelPadding = 0
        Me.txtRangeTo12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.txtRangeTo12.AssociateLabelText = Nothing
        Me.txtRangeTo12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeTo12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeTo12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRangeTo12.ChangeBackColorOnFocus = True
        Me.txtRangeTo12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.txtRangeTo12.Editable = True
        Me.txtRangeTo12.EnforceLowerCase = False
        Me.txtRangeTo12.EnforceNormalCase = False
        Me.txtRangeTo12.EnforceUpperCase = False
        Me.txtRangeTo12.HasAssociateLabel = False
        Me.txtRangeTo12.Location = New System.Drawing.Point(251, 329)
        Me.txtRangeTo12.MaxLength = 8
        Me.txtRangeTo12.MoneyPrecision = 0
        Me.txtRangeTo12.Name = "txtRangeTo12"
        Me.txtRangeTo12.Size = New System.Drawing.Size(46, 20)
        Me.txtRangeTo12.TabIndex = 214
        '
        'txtRangeFrom12
        '
        Me.txtRangeFrom12.AllowNegativeNumbers = False
        Me.txtRangeFrom12.AssociateLabel = Nothing
        Me.txtRangeFrom12.AssociateLabelAutoSize = False
        Me.txtRangeFrom12.AssociateLabelHighlightOnFocus = False
        Me.txtRangeFrom12.AssociateLabelPadding = 0
        Me.txtRangeFrom12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.txtRangeFrom12.AssociateLabelText = Nothing
        Me.txtRangeFrom12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeFrom12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeFrom12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRangeFrom12.ChangeBackColorOnFocus = True
        Me.txtRangeFrom12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.txtRangeFrom12.Editable = True
        Me.txtRangeFrom12.EnforceLowerCase = False
        Me.txtRangeFrom12.EnforceNormalCase = False
        Me.txtRangeFrom12.EnforceUpperCase = False
        Me.txtRangeFrom12.HasAssociateLabel = False
        Me.txtRangeFrom12.Location = New System.Drawing.Point(183, 329)
        Me.txtRangeFrom12.MaxLength = 8
        Me.txtRangeFrom12.MoneyPrecision = 0
        Me.txtRangeFrom12.Name = "txtRangeFrom12"
        Me.txtRangeFrom12.Size = New System.Drawing.Size(46, 20)
        Me.txtRangeFrom12.TabIndex = 213
        '
        'TeltanorLabel46
        '
        Me.TeltanorLabel46.AutoSize = True
        Me.TeltanorLabel46.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel46.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel46.BorderWidth = 1.3!
        Me.TeltanorLabel46.Location = New System.Drawing.Point(235, 306)
        Me.TeltanorLabel46.Name = "TeltanorLabel46"
        Me.TeltanorLabel46.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel46.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel46.TabIndex = 225
        Me.TeltanorLabel46.Text = "-"
        Me.TeltanorLabel46.WillDrawBorder = True
        '
        'txtRangeTo11
        '
        Me.txtRangeTo11.AllowNegativeNumbers = False
        Me.txtRangeTo11.AssociateLabel = Nothing
        Me.txtRangeTo11.AssociateLabelAutoSize = False
        Me.txtRangeTo11.AssociateLabelHighlightOnFocus = False
        Me.txtRangeTo11.AssociateLabelPadding = 0
        Me.txtRangeTo11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.txtRangeTo11.AssociateLabelText = Nothing
        Me.txtRangeTo11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeTo11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeTo11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRangeTo11.ChangeBackColorOnFocus = True
        Me.txtRangeTo11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.txtRangeTo11.Editable = True
        Me.txtRangeTo11.EnforceLowerCase = False
        Me.txtRangeTo11.EnforceNormalCase = False
        Me.txtRangeTo11.EnforceUpperCase = False
        Me.txtRangeTo11.HasAssociateLabel = False
        Me.txtRangeTo11.Location = New System.Drawing.Point(251, 302)
        Me.txtRangeTo11.MaxLength = 8
        Me.txtRangeTo11.MoneyPrecision = 0
        Me.txtRangeTo11.Name = "txtRangeTo11"
        Me.txtRangeTo11.Size = New System.Drawing.Size(46, 20)
        Me.txtRangeTo11.TabIndex = 211
        '
        'txtRangeFrom11
        '
        Me.txtRangeFrom11.AllowNegativeNumbers = False
        Me.txtRangeFrom11.AssociateLabel = Nothing
        Me.txtRangeFrom11.AssociateLabelAutoSize = False
        Me.txtRangeFrom11.AssociateLabelHighlightOnFocus = False
        Me.txtRangeFrom11.AssociateLabelPadding = 0
        Me.txtRangeFrom11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.txtRangeFrom11.AssociateLabelText = Nothing
        Me.txtRangeFrom11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeFrom11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeFrom11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRangeFrom11.ChangeBackColorOnFocus = True
        Me.txtRangeFrom11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.txtRangeFrom11.Editable = True
        Me.txtRangeFrom11.EnforceLowerCase = False
        Me.txtRangeFrom11.EnforceNormalCase = False
        Me.txtRangeFrom11.EnforceUpperCase = False
        Me.txtRangeFrom11.HasAssociateLabel = False
        Me.txtRangeFrom11.Location = New System.Drawing.Point(183, 302)
        Me.txtRangeFrom11.MaxLength = 8
        Me.txtRangeFrom11.MoneyPrecision = 0
        Me.txtRangeFrom11.Name = "txtRangeFrom11"
        Me.txtRangeFrom11.Size = New System.Drawing.Size(46, 20)
        Me.txtRangeFrom11.TabIndex = 209
        '
        'cboFieldName12
        '
        Me.cboFieldName12.AssociateLabel = Nothing
        Me.cboFieldName12.AssociateLabelAutoSize = False
        Me.cboFieldName12.AssociateLabelHighlightOnFocus = False
        Me.cboFieldName12.AssociateLabelPadding = 0
        Me.cboFieldName12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.cboFieldName12.AssociateLabelText = Nothing
        Me.cboFieldName12.BackColor = System.Drawing.Color.White
        Me.cboFieldName12.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboFieldName12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFieldName12.Editable = True
        Me.cboFieldName12.FormattingEnabled = True
        Me.cboFieldName12.GrowOnGotFocus = False
        Me.cboFieldName12.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cboFieldName12.HasAssociateLabel = False
        Me.cboFieldName12.IsMasterFile = False
        Me.cboFieldName12.Location = New System.Drawing.Point(15, 329)
        Me.cboFieldName12.Name = "cboFieldName12"
        Me.cboFieldName12.Size = New System.Drawing.Size(152, 21)
        Me.cboFieldName12.TabIndex = 212
        '
        'cboFieldName11
        '
        Me.cboFieldName11.AssociateLabel = Nothing
        Me.cboFieldName11.AssociateLabelAutoSize = False
        Me.cboFieldName11.AssociateLabelHighlightOnFocus = False
        Me.cboFieldName11.AssociateLabelPadding = 0
        Me.cboFieldName11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.cboFieldName11.AssociateLabelText = Nothing
        Me.cboFieldName11.BackColor = System.Drawing.Color.White
        Me.cboFieldName11.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboFieldName11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFieldName11.Editable = True
        Me.cboFieldName11.FormattingEnabled = True
        Me.cboFieldName11.GrowOnGotFocus = False
        Me.cboFieldName11.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cboFieldName11.HasAssociateLabel = False
        Me.cboFieldName11.IsMasterFile = False
        Me.cboFieldName11.Location = New System.Drawing.Point(15, 302)
        Me.cboFieldName11.Name = "cboFieldName11"
        Me.cboFieldName11.Size = New System.Drawing.Size(152, 21)
        Me.cboFieldName11.TabIndex = 208
        '
        'TeltanorLabel44
        '
        Me.TeltanorLabel44.AutoSize = True
        Me.TeltanorLabel44.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel44.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel44.BorderWidth = 1.3!
        Me.TeltanorLabel44.Location = New System.Drawing.Point(219, 10)
        Me.TeltanorLabel44.Name = "TeltanorLabel44"
        Me.TeltanorLabel44.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel44.Size = New System.Drawing.Size(39, 13)
        Me.TeltanorLabel44.TabIndex = 224
        Me.TeltanorLabel44.Text = "Range"
        Me.TeltanorLabel44.WillDrawBorder = True
        '
        'TeltanorLabel43
        '
        Me.TeltanorLabel43.AutoSize = True
        Me.TeltanorLabel43.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel43.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel43.BorderWidth = 1.3!
        Me.TeltanorLabel43.Location = New System.Drawing.Point(235, 279)
        Me.TeltanorLabel43.Name = "TeltanorLabel43"
        Me.TeltanorLabel43.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel43.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel43.TabIndex = 223
        Me.TeltanorLabel43.Text = "-"
        Me.TeltanorLabel43.WillDrawBorder = True
        '
        'txtRangeTo10
        '
        Me.txtRangeTo10.AllowNegativeNumbers = False
        Me.txtRangeTo10.AssociateLabel = Nothing
        Me.txtRangeTo10.AssociateLabelAutoSize = False
        Me.txtRangeTo10.AssociateLabelHighlightOnFocus = False
        Me.txtRangeTo10.AssociateLabelPadding = 0
        Me.txtRangeTo10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.txtRangeTo10.AssociateLabelText = Nothing
        Me.txtRangeTo10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeTo10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeTo10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRangeTo10.ChangeBackColorOnFocus = True
        Me.txtRangeTo10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.txtRangeTo10.Editable = True
        Me.txtRangeTo10.EnforceLowerCase = False
        Me.txtRangeTo10.EnforceNormalCase = False
        Me.txtRangeTo10.EnforceUpperCase = False
        Me.txtRangeTo10.HasAssociateLabel = False
        Me.txtRangeTo10.Location = New System.Drawing.Point(251, 275)
        Me.txtRangeTo10.MaxLength = 8
        Me.txtRangeTo10.MoneyPrecision = 0
        Me.txtRangeTo10.Name = "txtRangeTo10"
        Me.txtRangeTo10.Size = New System.Drawing.Size(46, 20)
        Me.txtRangeTo10.TabIndex = 207
        '
        'txtRangeFrom10
        '
        Me.txtRangeFrom10.AllowNegativeNumbers = False
        Me.txtRangeFrom10.AssociateLabel = Nothing
        Me.txtRangeFrom10.AssociateLabelAutoSize = False
        Me.txtRangeFrom10.AssociateLabelHighlightOnFocus = False
        Me.txtRangeFrom10.AssociateLabelPadding = 0
        Me.txtRangeFrom10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.txtRangeFrom10.AssociateLabelText = Nothing
        Me.txtRangeFrom10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeFrom10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeFrom10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRangeFrom10.ChangeBackColorOnFocus = True
        Me.txtRangeFrom10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.txtRangeFrom10.Editable = True
        Me.txtRangeFrom10.EnforceLowerCase = False
        Me.txtRangeFrom10.EnforceNormalCase = False
        Me.txtRangeFrom10.EnforceUpperCase = False
        Me.txtRangeFrom10.HasAssociateLabel = False
        Me.txtRangeFrom10.Location = New System.Drawing.Point(183, 275)
        Me.txtRangeFrom10.MaxLength = 8
        Me.txtRangeFrom10.MoneyPrecision = 0
        Me.txtRangeFrom10.Name = "txtRangeFrom10"
        Me.txtRangeFrom10.Size = New System.Drawing.Size(46, 20)
        Me.txtRangeFrom10.TabIndex = 206
        '
        'TeltanorLabel42
        '
        Me.TeltanorLabel42.AutoSize = True
        Me.TeltanorLabel42.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel42.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel42.BorderWidth = 1.3!
        Me.TeltanorLabel42.Location = New System.Drawing.Point(235, 252)
        Me.TeltanorLabel42.Name = "TeltanorLabel42"
        Me.TeltanorLabel42.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel42.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel42.TabIndex = 222
        Me.TeltanorLabel42.Text = "-"
        Me.TeltanorLabel42.WillDrawBorder = True
        '
        'txtRangeTo09
        '
        Me.txtRangeTo09.AllowNegativeNumbers = False
        Me.txtRangeTo09.AssociateLabel = Nothing
        Me.txtRangeTo09.AssociateLabelAutoSize = False
        Me.txtRangeTo09.AssociateLabelHighlightOnFocus = False
        Me.txtRangeTo09.AssociateLabelPadding = 0
        Me.txtRangeTo09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.txtRangeTo09.AssociateLabelText = Nothing
        Me.txtRangeTo09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeTo09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeTo09.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRangeTo09.ChangeBackColorOnFocus = True
        Me.txtRangeTo09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.txtRangeTo09.Editable = True
        Me.txtRangeTo09.EnforceLowerCase = False
        Me.txtRangeTo09.EnforceNormalCase = False
        Me.txtRangeTo09.EnforceUpperCase = False
        Me.txtRangeTo09.HasAssociateLabel = False
        Me.txtRangeTo09.Location = New System.Drawing.Point(251, 248)
        Me.txtRangeTo09.MaxLength = 8
        Me.txtRangeTo09.MoneyPrecision = 0
        Me.txtRangeTo09.Name = "txtRangeTo09"
        Me.txtRangeTo09.Size = New System.Drawing.Size(46, 20)
        Me.txtRangeTo09.TabIndex = 204
        '
        'txtRangeFrom09
        '
        Me.txtRangeFrom09.AllowNegativeNumbers = False
        Me.txtRangeFrom09.AssociateLabel = Nothing
        Me.txtRangeFrom09.AssociateLabelAutoSize = False
        Me.txtRangeFrom09.AssociateLabelHighlightOnFocus = False
        Me.txtRangeFrom09.AssociateLabelPadding = 0
        Me.txtRangeFrom09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.txtRangeFrom09.AssociateLabelText = Nothing
        Me.txtRangeFrom09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeFrom09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeFrom09.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRangeFrom09.ChangeBackColorOnFocus = True
        Me.txtRangeFrom09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.txtRangeFrom09.Editable = True
        Me.txtRangeFrom09.EnforceLowerCase = False
        Me.txtRangeFrom09.EnforceNormalCase = False
        Me.txtRangeFrom09.EnforceUpperCase = False
        Me.txtRangeFrom09.HasAssociateLabel = False
        Me.txtRangeFrom09.Location = New System.Drawing.Point(183, 248)
        Me.txtRangeFrom09.MaxLength = 8
        Me.txtRangeFrom09.MoneyPrecision = 0
        Me.txtRangeFrom09.Name = "txtRangeFrom09"
        Me.txtRangeFrom09.Size = New System.Drawing.Size(46, 20)
        Me.txtRangeFrom09.TabIndex = 203
        '
        'TeltanorLabel41
        '
        Me.TeltanorLabel41.AutoSize = True
        Me.TeltanorLabel41.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel41.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel41.BorderWidth = 1.3!
        Me.TeltanorLabel41.Location = New System.Drawing.Point(235, 225)
        Me.TeltanorLabel41.Name = "TeltanorLabel41"
        Me.TeltanorLabel41.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel41.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel41.TabIndex = 221
        Me.TeltanorLabel41.Text = "-"
        Me.TeltanorLabel41.WillDrawBorder = True
        '
        'txtRangeTo08
        '
        Me.txtRangeTo08.AllowNegativeNumbers = False
        Me.txtRangeTo08.AssociateLabel = Nothing
        Me.txtRangeTo08.AssociateLabelAutoSize = False
        Me.txtRangeTo08.AssociateLabelHighlightOnFocus = False
        Me.txtRangeTo08.AssociateLabelPadding = 0
        Me.txtRangeTo08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.txtRangeTo08.AssociateLabelText = Nothing
        Me.txtRangeTo08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeTo08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeTo08.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRangeTo08.ChangeBackColorOnFocus = True
        Me.txtRangeTo08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.txtRangeTo08.Editable = True
        Me.txtRangeTo08.EnforceLowerCase = False
        Me.txtRangeTo08.EnforceNormalCase = False
        Me.txtRangeTo08.EnforceUpperCase = False
        Me.txtRangeTo08.HasAssociateLabel = False
        Me.txtRangeTo08.Location = New System.Drawing.Point(251, 221)
        Me.txtRangeTo08.MaxLength = 8
        Me.txtRangeTo08.MoneyPrecision = 0
        Me.txtRangeTo08.Name = "txtRangeTo08"
        Me.txtRangeTo08.Size = New System.Drawing.Size(46, 20)
        Me.txtRangeTo08.TabIndex = 201
        '
        'txtRangeFrom08
        '
        Me.txtRangeFrom08.AllowNegativeNumbers = False
        Me.txtRangeFrom08.AssociateLabel = Nothing
        Me.txtRangeFrom08.AssociateLabelAutoSize = False
        Me.txtRangeFrom08.AssociateLabelHighlightOnFocus = False
        Me.txtRangeFrom08.AssociateLabelPadding = 0
        Me.txtRangeFrom08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.txtRangeFrom08.AssociateLabelText = Nothing
        Me.txtRangeFrom08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeFrom08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeFrom08.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRangeFrom08.ChangeBackColorOnFocus = True
        Me.txtRangeFrom08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.txtRangeFrom08.Editable = True
        Me.txtRangeFrom08.EnforceLowerCase = False
        Me.txtRangeFrom08.EnforceNormalCase = False
        Me.txtRangeFrom08.EnforceUpperCase = False
        Me.txtRangeFrom08.HasAssociateLabel = False
        Me.txtRangeFrom08.Location = New System.Drawing.Point(183, 221)
        Me.txtRangeFrom08.MaxLength = 8
        Me.txtRangeFrom08.MoneyPrecision = 0
        Me.txtRangeFrom08.Name = "txtRangeFrom08"
        Me.txtRangeFrom08.Size = New System.Drawing.Size(46, 20)
        Me.txtRangeFrom08.TabIndex = 200
        '
        'TeltanorLabel40
        '
        Me.TeltanorLabel40.AutoSize = True
        Me.TeltanorLabel40.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel40.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel40.BorderWidth = 1.3!
        Me.TeltanorLabel40.Location = New System.Drawing.Point(235, 198)
        Me.TeltanorLabel40.Name = "TeltanorLabel40"
        Me.TeltanorLabel40.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel40.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel40.TabIndex = 220
        Me.TeltanorLabel40.Text = "-"
        Me.TeltanorLabel40.WillDrawBorder = True
        '
        'txtRangeTo07
        '
        Me.txtRangeTo07.AllowNegativeNumbers = False
        Me.txtRangeTo07.AssociateLabel = Nothing
        Me.txtRangeTo07.AssociateLabelAutoSize = False
        Me.txtRangeTo07.AssociateLabelHighlightOnFocus = False
        Me.txtRangeTo07.AssociateLabelPadding = 0
        Me.txtRangeTo07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.txtRangeTo07.AssociateLabelText = Nothing
        Me.txtRangeTo07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeTo07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeTo07.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRangeTo07.ChangeBackColorOnFocus = True
        Me.txtRangeTo07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.txtRangeTo07.Editable = True
        Me.txtRangeTo07.EnforceLowerCase = False
        Me.txtRangeTo07.EnforceNormalCase = False
        Me.txtRangeTo07.EnforceUpperCase = False
        Me.txtRangeTo07.HasAssociateLabel = False
        Me.txtRangeTo07.Location = New System.Drawing.Point(251, 194)
        Me.txtRangeTo07.MaxLength = 8
        Me.txtRangeTo07.MoneyPrecision = 0
        Me.txtRangeTo07.Name = "txtRangeTo07"
        Me.txtRangeTo07.Size = New System.Drawing.Size(46, 20)
        Me.txtRangeTo07.TabIndex = 198
        '
        'txtRangeFrom07
        '
        Me.txtRangeFrom07.AllowNegativeNumbers = False
        Me.txtRangeFrom07.AssociateLabel = Nothing
        Me.txtRangeFrom07.AssociateLabelAutoSize = False
        Me.txtRangeFrom07.AssociateLabelHighlightOnFocus = False
        Me.txtRangeFrom07.AssociateLabelPadding = 0
        Me.txtRangeFrom07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.txtRangeFrom07.AssociateLabelText = Nothing
        Me.txtRangeFrom07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeFrom07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeFrom07.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRangeFrom07.ChangeBackColorOnFocus = True
        Me.txtRangeFrom07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.txtRangeFrom07.Editable = True
        Me.txtRangeFrom07.EnforceLowerCase = False
        Me.txtRangeFrom07.EnforceNormalCase = False
        Me.txtRangeFrom07.EnforceUpperCase = False
        Me.txtRangeFrom07.HasAssociateLabel = False
        Me.txtRangeFrom07.Location = New System.Drawing.Point(183, 194)
        Me.txtRangeFrom07.MaxLength = 8
        Me.txtRangeFrom07.MoneyPrecision = 0
        Me.txtRangeFrom07.Name = "txtRangeFrom07"
        Me.txtRangeFrom07.Size = New System.Drawing.Size(46, 20)
        Me.txtRangeFrom07.TabIndex = 197
        '
        'TeltanorLabel39
        '
        Me.TeltanorLabel39.AutoSize = True
        Me.TeltanorLabel39.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel39.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel39.BorderWidth = 1.3!
        Me.TeltanorLabel39.Location = New System.Drawing.Point(235, 171)
        Me.TeltanorLabel39.Name = "TeltanorLabel39"
        Me.TeltanorLabel39.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel39.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel39.TabIndex = 219
        Me.TeltanorLabel39.Text = "-"
        Me.TeltanorLabel39.WillDrawBorder = True
        '
        'txtRangeTo06
        '
        Me.txtRangeTo06.AllowNegativeNumbers = False
        Me.txtRangeTo06.AssociateLabel = Nothing
        Me.txtRangeTo06.AssociateLabelAutoSize = False
        Me.txtRangeTo06.AssociateLabelHighlightOnFocus = False
        Me.txtRangeTo06.AssociateLabelPadding = 0
        Me.txtRangeTo06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.txtRangeTo06.AssociateLabelText = Nothing
        Me.txtRangeTo06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeTo06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeTo06.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRangeTo06.ChangeBackColorOnFocus = True
        Me.txtRangeTo06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.txtRangeTo06.Editable = True
        Me.txtRangeTo06.EnforceLowerCase = False
        Me.txtRangeTo06.EnforceNormalCase = False
        Me.txtRangeTo06.EnforceUpperCase = False
        Me.txtRangeTo06.HasAssociateLabel = False
        Me.txtRangeTo06.Location = New System.Drawing.Point(251, 167)
        Me.txtRangeTo06.MaxLength = 8
        Me.txtRangeTo06.MoneyPrecision = 0
        Me.txtRangeTo06.Name = "txtRangeTo06"
        Me.txtRangeTo06.Size = New System.Drawing.Size(46, 20)
        Me.txtRangeTo06.TabIndex = 195
        '
        'txtRangeFrom06
        '
        Me.txtRangeFrom06.AllowNegativeNumbers = False
        Me.txtRangeFrom06.AssociateLabel = Nothing
        Me.txtRangeFrom06.AssociateLabelAutoSize = False
        Me.txtRangeFrom06.AssociateLabelHighlightOnFocus = False
        Me.txtRangeFrom06.AssociateLabelPadding = 0
        Me.txtRangeFrom06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.txtRangeFrom06.AssociateLabelText = Nothing
        Me.txtRangeFrom06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeFrom06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeFrom06.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRangeFrom06.ChangeBackColorOnFocus = True
        Me.txtRangeFrom06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.txtRangeFrom06.Editable = True
        Me.txtRangeFrom06.EnforceLowerCase = False
        Me.txtRangeFrom06.EnforceNormalCase = False
        Me.txtRangeFrom06.EnforceUpperCase = False
        Me.txtRangeFrom06.HasAssociateLabel = False
        Me.txtRangeFrom06.Location = New System.Drawing.Point(183, 167)
        Me.txtRangeFrom06.MaxLength = 8
        Me.txtRangeFrom06.MoneyPrecision = 0
        Me.txtRangeFrom06.Name = "txtRangeFrom06"
        Me.txtRangeFrom06.Size = New System.Drawing.Size(46, 20)
        Me.txtRangeFrom06.TabIndex = 194
        '
        'TeltanorLabel38
        '
        Me.TeltanorLabel38.AutoSize = True
        Me.TeltanorLabel38.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel38.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel38.BorderWidth = 1.3!
        Me.TeltanorLabel38.Location = New System.Drawing.Point(235, 144)
        Me.TeltanorLabel38.Name = "TeltanorLabel38"
        Me.TeltanorLabel38.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel38.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel38.TabIndex = 218
        Me.TeltanorLabel38.Text = "-"
        Me.TeltanorLabel38.WillDrawBorder = True
        '
        'txtRangeTo05
        '
        Me.txtRangeTo05.AllowNegativeNumbers = False
        Me.txtRangeTo05.AssociateLabel = Nothing
        Me.txtRangeTo05.AssociateLabelAutoSize = False
        Me.txtRangeTo05.AssociateLabelHighlightOnFocus = False
        Me.txtRangeTo05.AssociateLabelPadding = 0
        Me.txtRangeTo05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.txtRangeTo05.AssociateLabelText = Nothing
        Me.txtRangeTo05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeTo05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeTo05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRangeTo05.ChangeBackColorOnFocus = True
        Me.txtRangeTo05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.txtRangeTo05.Editable = True
        Me.txtRangeTo05.EnforceLowerCase = False
        Me.txtRangeTo05.EnforceNormalCase = False
        Me.txtRangeTo05.EnforceUpperCase = False
        Me.txtRangeTo05.HasAssociateLabel = False
        Me.txtRangeTo05.Location = New System.Drawing.Point(251, 140)
        Me.txtRangeTo05.MaxLength = 8
        Me.txtRangeTo05.MoneyPrecision = 0
        Me.txtRangeTo05.Name = "txtRangeTo05"
        Me.txtRangeTo05.Size = New System.Drawing.Size(46, 20)
        Me.txtRangeTo05.TabIndex = 192
        '
        'txtRangeFrom05
        '
        Me.txtRangeFrom05.AllowNegativeNumbers = False
        Me.txtRangeFrom05.AssociateLabel = Nothing
        Me.txtRangeFrom05.AssociateLabelAutoSize = False
        Me.txtRangeFrom05.AssociateLabelHighlightOnFocus = False
        Me.txtRangeFrom05.AssociateLabelPadding = 0
        Me.txtRangeFrom05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.txtRangeFrom05.AssociateLabelText = Nothing
        Me.txtRangeFrom05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeFrom05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeFrom05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRangeFrom05.ChangeBackColorOnFocus = True
        Me.txtRangeFrom05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.txtRangeFrom05.Editable = True
        Me.txtRangeFrom05.EnforceLowerCase = False
        Me.txtRangeFrom05.EnforceNormalCase = False
        Me.txtRangeFrom05.EnforceUpperCase = False
        Me.txtRangeFrom05.HasAssociateLabel = False
        Me.txtRangeFrom05.Location = New System.Drawing.Point(183, 140)
        Me.txtRangeFrom05.MaxLength = 8
        Me.txtRangeFrom05.MoneyPrecision = 0
        Me.txtRangeFrom05.Name = "txtRangeFrom05"
        Me.txtRangeFrom05.Size = New System.Drawing.Size(46, 20)
        Me.txtRangeFrom05.TabIndex = 191
        '
        'TeltanorLabel37
        '
        Me.TeltanorLabel37.AutoSize = True
        Me.TeltanorLabel37.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel37.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel37.BorderWidth = 1.3!
        Me.TeltanorLabel37.Location = New System.Drawing.Point(235, 117)
        Me.TeltanorLabel37.Name = "TeltanorLabel37"
        Me.TeltanorLabel37.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel37.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel37.TabIndex = 217
        Me.TeltanorLabel37.Text = "-"
        Me.TeltanorLabel37.WillDrawBorder = True
        '
        'txtRangeTo04
        '
        Me.txtRangeTo04.AllowNegativeNumbers = False
        Me.txtRangeTo04.AssociateLabel = Nothing
        Me.txtRangeTo04.AssociateLabelAutoSize = False
        Me.txtRangeTo04.AssociateLabelHighlightOnFocus = False
        Me.txtRangeTo04.AssociateLabelPadding = 0
        Me.txtRangeTo04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.txtRangeTo04.AssociateLabelText = Nothing
        Me.txtRangeTo04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeTo04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeTo04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRangeTo04.ChangeBackColorOnFocus = True
        Me.txtRangeTo04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.txtRangeTo04.Editable = True
        Me.txtRangeTo04.EnforceLowerCase = False
        Me.txtRangeTo04.EnforceNormalCase = False
        Me.txtRangeTo04.EnforceUpperCase = False
        Me.txtRangeTo04.HasAssociateLabel = False
        Me.txtRangeTo04.Location = New System.Drawing.Point(251, 113)
        Me.txtRangeTo04.MaxLength = 8
        Me.txtRangeTo04.MoneyPrecision = 0
        Me.txtRangeTo04.Name = "txtRangeTo04"
        Me.txtRangeTo04.Size = New System.Drawing.Size(46, 20)
        Me.txtRangeTo04.TabIndex = 189
        '
        'txtRangeFrom04
        '
        Me.txtRangeFrom04.AllowNegativeNumbers = False
        Me.txtRangeFrom04.AssociateLabel = Nothing
        Me.txtRangeFrom04.AssociateLabelAutoSize = False
        Me.txtRangeFrom04.AssociateLabelHighlightOnFocus = False
        Me.txtRangeFrom04.AssociateLabelPadding = 0
        Me.txtRangeFrom04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.txtRangeFrom04.AssociateLabelText = Nothing
        Me.txtRangeFrom04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeFrom04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeFrom04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRangeFrom04.ChangeBackColorOnFocus = True
        Me.txtRangeFrom04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.txtRangeFrom04.Editable = True
        Me.txtRangeFrom04.EnforceLowerCase = False
        Me.txtRangeFrom04.EnforceNormalCase = False
        Me.txtRangeFrom04.EnforceUpperCase = False
        Me.txtRangeFrom04.HasAssociateLabel = False
        Me.txtRangeFrom04.Location = New System.Drawing.Point(183, 113)
        Me.txtRangeFrom04.MaxLength = 8
        Me.txtRangeFrom04.MoneyPrecision = 0
        Me.txtRangeFrom04.Name = "txtRangeFrom04"
        Me.txtRangeFrom04.Size = New System.Drawing.Size(46, 20)
        Me.txtRangeFrom04.TabIndex = 188
        '
        'TeltanorLabel36
        '
        Me.TeltanorLabel36.AutoSize = True
        Me.TeltanorLabel36.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel36.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel36.BorderWidth = 1.3!
        Me.TeltanorLabel36.Location = New System.Drawing.Point(235, 90)
        Me.TeltanorLabel36.Name = "TeltanorLabel36"
        Me.TeltanorLabel36.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel36.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel36.TabIndex = 216
        Me.TeltanorLabel36.Text = "-"
        Me.TeltanorLabel36.WillDrawBorder = True
        '
        'txtRangeTo03
        '
        Me.txtRangeTo03.AllowNegativeNumbers = False
        Me.txtRangeTo03.AssociateLabel = Nothing
        Me.txtRangeTo03.AssociateLabelAutoSize = False
        Me.txtRangeTo03.AssociateLabelHighlightOnFocus = False
        Me.txtRangeTo03.AssociateLabelPadding = 0
        Me.txtRangeTo03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.txtRangeTo03.AssociateLabelText = Nothing
        Me.txtRangeTo03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeTo03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeTo03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRangeTo03.ChangeBackColorOnFocus = True
        Me.txtRangeTo03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.txtRangeTo03.Editable = True
        Me.txtRangeTo03.EnforceLowerCase = False
        Me.txtRangeTo03.EnforceNormalCase = False
        Me.txtRangeTo03.EnforceUpperCase = False
        Me.txtRangeTo03.HasAssociateLabel = False
        Me.txtRangeTo03.Location = New System.Drawing.Point(251, 86)
        Me.txtRangeTo03.MaxLength = 8
        Me.txtRangeTo03.MoneyPrecision = 0
        Me.txtRangeTo03.Name = "txtRangeTo03"
        Me.txtRangeTo03.Size = New System.Drawing.Size(46, 20)
        Me.txtRangeTo03.TabIndex = 186
        '
        'txtRangeFrom03
        '
        Me.txtRangeFrom03.AllowNegativeNumbers = False
        Me.txtRangeFrom03.AssociateLabel = Nothing
        Me.txtRangeFrom03.AssociateLabelAutoSize = False
        Me.txtRangeFrom03.AssociateLabelHighlightOnFocus = False
        Me.txtRangeFrom03.AssociateLabelPadding = 0
        Me.txtRangeFrom03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.txtRangeFrom03.AssociateLabelText = Nothing
        Me.txtRangeFrom03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeFrom03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeFrom03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRangeFrom03.ChangeBackColorOnFocus = True
        Me.txtRangeFrom03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.txtRangeFrom03.Editable = True
        Me.txtRangeFrom03.EnforceLowerCase = False
        Me.txtRangeFrom03.EnforceNormalCase = False
        Me.txtRangeFrom03.EnforceUpperCase = False
        Me.txtRangeFrom03.HasAssociateLabel = False
        Me.txtRangeFrom03.Location = New System.Drawing.Point(183, 86)
        Me.txtRangeFrom03.MaxLength = 8
        Me.txtRangeFrom03.MoneyPrecision = 0
        Me.txtRangeFrom03.Name = "txtRangeFrom03"
        Me.txtRangeFrom03.Size = New System.Drawing.Size(46, 20)
        Me.txtRangeFrom03.TabIndex = 185
        '
        'TeltanorLabel35
        '
        Me.TeltanorLabel35.AutoSize = True
        Me.TeltanorLabel35.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel35.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel35.BorderWidth = 1.3!
        Me.TeltanorLabel35.Location = New System.Drawing.Point(235, 63)
        Me.TeltanorLabel35.Name = "TeltanorLabel35"
        Me.TeltanorLabel35.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel35.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel35.TabIndex = 215
        Me.TeltanorLabel35.Text = "-"
        Me.TeltanorLabel35.WillDrawBorder = True
        '
        'txtRangeTo02
        '
        Me.txtRangeTo02.AllowNegativeNumbers = False
        Me.txtRangeTo02.AssociateLabel = Nothing
        Me.txtRangeTo02.AssociateLabelAutoSize = False
        Me.txtRangeTo02.AssociateLabelHighlightOnFocus = False
        Me.txtRangeTo02.AssociateLabelPadding = 0
        Me.txtRangeTo02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.txtRangeTo02.AssociateLabelText = Nothing
        Me.txtRangeTo02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeTo02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeTo02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRangeTo02.ChangeBackColorOnFocus = True
        Me.txtRangeTo02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.txtRangeTo02.Editable = True
        Me.txtRangeTo02.EnforceLowerCase = False
        Me.txtRangeTo02.EnforceNormalCase = False
        Me.txtRangeTo02.EnforceUpperCase = False
        Me.txtRangeTo02.HasAssociateLabel = False
        Me.txtRangeTo02.Location = New System.Drawing.Point(251, 59)
        Me.txtRangeTo02.MaxLength = 8
        Me.txtRangeTo02.MoneyPrecision = 0
        Me.txtRangeTo02.Name = "txtRangeTo02"
        Me.txtRangeTo02.Size = New System.Drawing.Size(46, 20)
        Me.txtRangeTo02.TabIndex = 183
        '
        'txtRangeFrom02
        '
        Me.txtRangeFrom02.AllowNegativeNumbers = False
        Me.txtRangeFrom02.AssociateLabel = Nothing
        Me.txtRangeFrom02.AssociateLabelAutoSize = False
        Me.txtRangeFrom02.AssociateLabelHighlightOnFocus = False
        Me.txtRangeFrom02.AssociateLabelPadding = 0
        Me.txtRangeFrom02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.txtRangeFrom02.AssociateLabelText = Nothing
        Me.txtRangeFrom02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeFrom02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeFrom02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRangeFrom02.ChangeBackColorOnFocus = True
        Me.txtRangeFrom02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.txtRangeFrom02.Editable = True
        Me.txtRangeFrom02.EnforceLowerCase = False
        Me.txtRangeFrom02.EnforceNormalCase = False
        Me.txtRangeFrom02.EnforceUpperCase = False
        Me.txtRangeFrom02.HasAssociateLabel = False
        Me.txtRangeFrom02.Location = New System.Drawing.Point(183, 59)
        Me.txtRangeFrom02.MaxLength = 8
        Me.txtRangeFrom02.MoneyPrecision = 0
        Me.txtRangeFrom02.Name = "txtRangeFrom02"
        Me.txtRangeFrom02.Size = New System.Drawing.Size(46, 20)
        Me.txtRangeFrom02.TabIndex = 182
        '
        'TeltanorLabel34
        '
        Me.TeltanorLabel34.AutoSize = True
        Me.TeltanorLabel34.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel34.BorderWidth = 1.3!
        Me.TeltanorLabel34.Location = New System.Drawing.Point(235, 36)
        Me.TeltanorLabel34.Name = "TeltanorLabel34"
        Me.TeltanorLabel34.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel34.TabIndex = 179
        Me.TeltanorLabel34.Text = "-"
        Me.TeltanorLabel34.WillDrawBorder = True
        '
        'txtRangeTo01
        '
        Me.txtRangeTo01.AllowNegativeNumbers = False
        Me.txtRangeTo01.AssociateLabel = Nothing
        Me.txtRangeTo01.AssociateLabelAutoSize = False
        Me.txtRangeTo01.AssociateLabelHighlightOnFocus = False
        Me.txtRangeTo01.AssociateLabelPadding = 0
        Me.txtRangeTo01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.txtRangeTo01.AssociateLabelText = Nothing
        Me.txtRangeTo01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeTo01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeTo01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRangeTo01.ChangeBackColorOnFocus = True
        Me.txtRangeTo01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.txtRangeTo01.Editable = True
        Me.txtRangeTo01.EnforceLowerCase = False
        Me.txtRangeTo01.EnforceNormalCase = False
        Me.txtRangeTo01.EnforceUpperCase = False
        Me.txtRangeTo01.HasAssociateLabel = False
        Me.txtRangeTo01.Location = New System.Drawing.Point(251, 32)
        Me.txtRangeTo01.MaxLength = 8
        Me.txtRangeTo01.MoneyPrecision = 0
        Me.txtRangeTo01.Name = "txtRangeTo01"
        Me.txtRangeTo01.Size = New System.Drawing.Size(46, 20)
        Me.txtRangeTo01.TabIndex = 180
        '
        'txtRangeFrom01
        '
        Me.txtRangeFrom01.AllowNegativeNumbers = False
        Me.txtRangeFrom01.AssociateLabel = Nothing
        Me.txtRangeFrom01.AssociateLabelAutoSize = False
        Me.txtRangeFrom01.AssociateLabelHighlightOnFocus = False
        Me.txtRangeFrom01.AssociateLabelPadding = 0
        Me.txtRangeFrom01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.txtRangeFrom01.AssociateLabelText = Nothing
        Me.txtRangeFrom01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeFrom01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRangeFrom01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRangeFrom01.ChangeBackColorOnFocus = True
        Me.txtRangeFrom01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.txtRangeFrom01.Editable = True
        Me.txtRangeFrom01.EnforceLowerCase = False
        Me.txtRangeFrom01.EnforceNormalCase = False
        Me.txtRangeFrom01.EnforceUpperCase = False
        Me.txtRangeFrom01.HasAssociateLabel = False
        Me.txtRangeFrom01.Location = New System.Drawing.Point(183, 32)
        Me.txtRangeFrom01.MaxLength = 8
        Me.txtRangeFrom01.MoneyPrecision = 0
        Me.txtRangeFrom01.Name = "txtRangeFrom01"
        Me.txtRangeFrom01.Size = New System.Drawing.Size(46, 20)
        Me.txtRangeFrom01.TabIndex = 178
        '
        'TeltanorLabel33
        '
        Me.TeltanorLabel33.AutoSize = True
        Me.TeltanorLabel33.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel33.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel33.BorderWidth = 1.3!
        Me.TeltanorLabel33.Location = New System.Drawing.Point(60, 10)
        Me.TeltanorLabel33.Name = "TeltanorLabel33"
        Me.TeltanorLabel33.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel33.Size = New System.Drawing.Size(60, 13)
        Me.TeltanorLabel33.TabIndex = 210
        Me.TeltanorLabel33.Text = "Field Name"
        Me.TeltanorLabel33.WillDrawBorder = True
        '
        'cboFieldName10
        '
        Me.cboFieldName10.AssociateLabel = Nothing
        Me.cboFieldName10.AssociateLabelAutoSize = False
        Me.cboFieldName10.AssociateLabelHighlightOnFocus = False
        Me.cboFieldName10.AssociateLabelPadding = 0
        Me.cboFieldName10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.cboFieldName10.AssociateLabelText = Nothing
        Me.cboFieldName10.BackColor = System.Drawing.Color.White
        Me.cboFieldName10.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboFieldName10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFieldName10.Editable = True
        Me.cboFieldName10.FormattingEnabled = True
        Me.cboFieldName10.GrowOnGotFocus = False
        Me.cboFieldName10.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cboFieldName10.HasAssociateLabel = False
        Me.cboFieldName10.IsMasterFile = False
        Me.cboFieldName10.Location = New System.Drawing.Point(15, 275)
        Me.cboFieldName10.Name = "cboFieldName10"
        Me.cboFieldName10.Size = New System.Drawing.Size(152, 21)
        Me.cboFieldName10.TabIndex = 205
        '
        'cboFieldName9
        '
        Me.cboFieldName9.AssociateLabel = Nothing
        Me.cboFieldName9.AssociateLabelAutoSize = False
        Me.cboFieldName9.AssociateLabelHighlightOnFocus = False
        Me.cboFieldName9.AssociateLabelPadding = 0
        Me.cboFieldName9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.cboFieldName9.AssociateLabelText = Nothing
        Me.cboFieldName9.BackColor = System.Drawing.Color.White
        Me.cboFieldName9.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboFieldName9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFieldName9.Editable = True
        Me.cboFieldName9.FormattingEnabled = True
        Me.cboFieldName9.GrowOnGotFocus = False
        Me.cboFieldName9.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cboFieldName9.HasAssociateLabel = False
        Me.cboFieldName9.IsMasterFile = False
        Me.cboFieldName9.Location = New System.Drawing.Point(15, 248)
        Me.cboFieldName9.Name = "cboFieldName9"
        Me.cboFieldName9.Size = New System.Drawing.Size(152, 21)
        Me.cboFieldName9.TabIndex = 202
        '
        'cboFieldName8
        '
        Me.cboFieldName8.AssociateLabel = Nothing
        Me.cboFieldName8.AssociateLabelAutoSize = False
        Me.cboFieldName8.AssociateLabelHighlightOnFocus = False
        Me.cboFieldName8.AssociateLabelPadding = 0
        Me.cboFieldName8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.cboFieldName8.AssociateLabelText = Nothing
        Me.cboFieldName8.BackColor = System.Drawing.Color.White
        Me.cboFieldName8.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboFieldName8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFieldName8.Editable = True
        Me.cboFieldName8.FormattingEnabled = True
        Me.cboFieldName8.GrowOnGotFocus = False
        Me.cboFieldName8.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cboFieldName8.HasAssociateLabel = False
        Me.cboFieldName8.IsMasterFile = False
        Me.cboFieldName8.Location = New System.Drawing.Point(15, 221)
        Me.cboFieldName8.Name = "cboFieldName8"
        Me.cboFieldName8.Size = New System.Drawing.Size(152, 21)
        Me.cboFieldName8.TabIndex = 199
        '
        'cboFieldName7
        '
        Me.cboFieldName7.AssociateLabel = Nothing
        Me.cboFieldName7.AssociateLabelAutoSize = False
        Me.cboFieldName7.AssociateLabelHighlightOnFocus = False
        Me.cboFieldName7.AssociateLabelPadding = 0
        Me.cboFieldName7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.cboFieldName7.AssociateLabelText = Nothing
        Me.cboFieldName7.BackColor = System.Drawing.Color.White
        Me.cboFieldName7.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboFieldName7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFieldName7.Editable = True
        Me.cboFieldName7.FormattingEnabled = True
        Me.cboFieldName7.GrowOnGotFocus = False
        Me.cboFieldName7.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cboFieldName7.HasAssociateLabel = False
        Me.cboFieldName7.IsMasterFile = False
        Me.cboFieldName7.Location = New System.Drawing.Point(15, 194)
        Me.cboFieldName7.Name = "cboFieldName7"
        Me.cboFieldName7.Size = New System.Drawing.Size(152, 21)
        Me.cboFieldName7.TabIndex = 196
        '
        'cboFieldName6
        '
        Me.cboFieldName6.AssociateLabel = Nothing
        Me.cboFieldName6.AssociateLabelAutoSize = False
        Me.cboFieldName6.AssociateLabelHighlightOnFocus = False
        Me.cboFieldName6.AssociateLabelPadding = 0
        Me.cboFieldName6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.cboFieldName6.AssociateLabelText = Nothing
        Me.cboFieldName6.BackColor = System.Drawing.Color.White
        Me.cboFieldName6.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboFieldName6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFieldName6.Editable = True
        Me.cboFieldName6.FormattingEnabled = True
        Me.cboFieldName6.GrowOnGotFocus = False
        Me.cboFieldName6.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cboFieldName6.HasAssociateLabel = False
        Me.cboFieldName6.IsMasterFile = False
        Me.cboFieldName6.Location = New System.Drawing.Point(15, 167)
        Me.cboFieldName6.Name = "cboFieldName6"
        Me.cboFieldName6.Size = New System.Drawing.Size(152, 21)
        Me.cboFieldName6.TabIndex = 193
        '
        'cboFieldName5
        '
        Me.cboFieldName5.AssociateLabel = Nothing
        Me.cboFieldName5.AssociateLabelAutoSize = False
        Me.cboFieldName5.AssociateLabelHighlightOnFocus = False
        Me.cboFieldName5.AssociateLabelPadding = 0
        Me.cboFieldName5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.cboFieldName5.AssociateLabelText = Nothing
        Me.cboFieldName5.BackColor = System.Drawing.Color.White
        Me.cboFieldName5.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboFieldName5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFieldName5.Editable = True
        Me.cboFieldName5.FormattingEnabled = True
        Me.cboFieldName5.GrowOnGotFocus = False
        Me.cboFieldName5.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cboFieldName5.HasAssociateLabel = False
        Me.cboFieldName5.IsMasterFile = False
        Me.cboFieldName5.Location = New System.Drawing.Point(15, 140)
        Me.cboFieldName5.Name = "cboFieldName5"
        Me.cboFieldName5.Size = New System.Drawing.Size(152, 21)
        Me.cboFieldName5.TabIndex = 190
        '
        'cboFieldName4
        '
        Me.cboFieldName4.AssociateLabel = Nothing
        Me.cboFieldName4.AssociateLabelAutoSize = False
        Me.cboFieldName4.AssociateLabelHighlightOnFocus = False
        Me.cboFieldName4.AssociateLabelPadding = 0
        Me.cboFieldName4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.cboFieldName4.AssociateLabelText = Nothing
        Me.cboFieldName4.BackColor = System.Drawing.Color.White
        Me.cboFieldName4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboFieldName4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFieldName4.Editable = True
        Me.cboFieldName4.FormattingEnabled = True
        Me.cboFieldName4.GrowOnGotFocus = False
        Me.cboFieldName4.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cboFieldName4.HasAssociateLabel = False
        Me.cboFieldName4.IsMasterFile = False
        Me.cboFieldName4.Location = New System.Drawing.Point(15, 113)
        Me.cboFieldName4.Name = "cboFieldName4"
        Me.cboFieldName4.Size = New System.Drawing.Size(152, 21)
        Me.cboFieldName4.TabIndex = 187
        '
        'cboFieldName3
        '
        Me.cboFieldName3.AssociateLabel = Nothing
        Me.cboFieldName3.AssociateLabelAutoSize = False
        Me.cboFieldName3.AssociateLabelHighlightOnFocus = False
        Me.cboFieldName3.AssociateLabelPadding = 0
        Me.cboFieldName3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.cboFieldName3.AssociateLabelText = Nothing
        Me.cboFieldName3.BackColor = System.Drawing.Color.White
        Me.cboFieldName3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboFieldName3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFieldName3.Editable = True
        Me.cboFieldName3.FormattingEnabled = True
        Me.cboFieldName3.GrowOnGotFocus = False
        Me.cboFieldName3.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cboFieldName3.HasAssociateLabel = False
        Me.cboFieldName3.IsMasterFile = False
        Me.cboFieldName3.Location = New System.Drawing.Point(15, 86)
        Me.cboFieldName3.Name = "cboFieldName3"
        Me.cboFieldName3.Size = New System.Drawing.Size(152, 21)
        Me.cboFieldName3.TabIndex = 184
        '
        'cboFieldName2
        '
        Me.cboFieldName2.AssociateLabel = Nothing
        Me.cboFieldName2.AssociateLabelAutoSize = False
        Me.cboFieldName2.AssociateLabelHighlightOnFocus = False
        Me.cboFieldName2.AssociateLabelPadding = 0
        Me.cboFieldName2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.cboFieldName2.AssociateLabelText = Nothing
        Me.cboFieldName2.BackColor = System.Drawing.Color.White
        Me.cboFieldName2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboFieldName2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFieldName2.Editable = True
        Me.cboFieldName2.FormattingEnabled = True
        Me.cboFieldName2.GrowOnGotFocus = False
        Me.cboFieldName2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cboFieldName2.HasAssociateLabel = False
        Me.cboFieldName2.IsMasterFile = False
        Me.cboFieldName2.Location = New System.Drawing.Point(15, 59)
        Me.cboFieldName2.Name = "cboFieldName2"
        Me.cboFieldName2.Size = New System.Drawing.Size(152, 21)
        Me.cboFieldName2.TabIndex = 181
        '
        'btnLookup10
        '
        Me.btnLookup10.DisabledImage = Nothing
        Me.btnLookup10.DisabledImageFileName = Nothing
        Me.btnLookup10.EnabledImage = Nothing
        Me.btnLookup10.EnabledImageFileName = Nothing
        Me.btnLookup10.HighlightColor = System.Drawing.Color.Blue
        Me.btnLookup10.HighlightOnMouseHover = True
        Me.btnLookup10.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.btnLookup10.HighlightRectOffset = 5
        Me.btnLookup10.HighlightWidth = 1.0!
        Me.btnLookup10.Location = New System.Drawing.Point(25, 328)
        Me.btnLookup10.Name = "btnLookup10"
        Me.btnLookup10.Size = New System.Drawing.Size(22, 21)
        Me.btnLookup10.TabIndex = 69
        Me.btnLookup10.Text = "L"
        Me.btnLookup10.UseVisualStyleBackColor = True
        '
        'btnLookup09
        '
        Me.btnLookup09.DisabledImage = Nothing
        Me.btnLookup09.DisabledImageFileName = Nothing
        Me.btnLookup09.EnabledImage = Nothing
        Me.btnLookup09.EnabledImageFileName = Nothing
        Me.btnLookup09.HighlightColor = System.Drawing.Color.Blue
        Me.btnLookup09.HighlightOnMouseHover = True
        Me.btnLookup09.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.btnLookup09.HighlightRectOffset = 5
        Me.btnLookup09.HighlightWidth = 1.0!
        Me.btnLookup09.Location = New System.Drawing.Point(25, 295)
        Me.btnLookup09.Name = "btnLookup09"
        Me.btnLookup09.Size = New System.Drawing.Size(22, 21)
        Me.btnLookup09.TabIndex = 67
        Me.btnLookup09.Text = "L"
        Me.btnLookup09.UseVisualStyleBackColor = True
        '
        'cboFieldName1
        '
        Me.cboFieldName1.AssociateLabel = Nothing
        Me.cboFieldName1.AssociateLabelAutoSize = False
        Me.cboFieldName1.AssociateLabelHighlightOnFocus = False
        Me.cboFieldName1.AssociateLabelPadding = 0
        Me.cboFieldName1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnLeft
        Me.cboFieldName1.AssociateLabelText = Nothing
        Me.cboFieldName1.BackColor = System.Drawing.Color.White
        Me.cboFieldName1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboFieldName1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFieldName1.Editable = True
        Me.cboFieldName1.FormattingEnabled = True
        Me.cboFieldName1.GrowOnGotFocus = False
        Me.cboFieldName1.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cboFieldName1.HasAssociateLabel = False
        Me.cboFieldName1.IsMasterFile = False
        Me.cboFieldName1.Location = New System.Drawing.Point(15, 32)
        Me.cboFieldName1.Name = "cboFieldName1"
        Me.cboFieldName1.Size = New System.Drawing.Size(152, 21)
        Me.cboFieldName1.TabIndex = 177
        '
        'btnLookup08
        '
        Me.btnLookup08.DisabledImage = Nothing
        Me.btnLookup08.DisabledImageFileName = Nothing
        Me.btnLookup08.EnabledImage = Nothing
        Me.btnLookup08.EnabledImageFileName = Nothing
        Me.btnLookup08.HighlightColor = System.Drawing.Color.Blue
        Me.btnLookup08.HighlightOnMouseHover = True
        Me.btnLookup08.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.btnLookup08.HighlightRectOffset = 5
        Me.btnLookup08.HighlightWidth = 1.0!
        Me.btnLookup08.Location = New System.Drawing.Point(25, 262)
        Me.btnLookup08.Name = "btnLookup08"
        Me.btnLookup08.Size = New System.Drawing.Size(22, 21)
        Me.btnLookup08.TabIndex = 65
        Me.btnLookup08.Text = "L"
        Me.btnLookup08.UseVisualStyleBackColor = True
        '
        'btnLookup07
        '
        Me.btnLookup07.DisabledImage = Nothing
        Me.btnLookup07.DisabledImageFileName = Nothing
        Me.btnLookup07.EnabledImage = Nothing
        Me.btnLookup07.EnabledImageFileName = Nothing
        Me.btnLookup07.HighlightColor = System.Drawing.Color.Blue
        Me.btnLookup07.HighlightOnMouseHover = True
        Me.btnLookup07.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.btnLookup07.HighlightRectOffset = 5
        Me.btnLookup07.HighlightWidth = 1.0!
        Me.btnLookup07.Location = New System.Drawing.Point(25, 229)
        Me.btnLookup07.Name = "btnLookup07"
        Me.btnLookup07.Size = New System.Drawing.Size(22, 21)
        Me.btnLookup07.TabIndex = 63
        Me.btnLookup07.Text = "L"
        Me.btnLookup07.UseVisualStyleBackColor = True
        '
        'btnLookup06
        '
        Me.btnLookup06.DisabledImage = Nothing
        Me.btnLookup06.DisabledImageFileName = Nothing
        Me.btnLookup06.EnabledImage = Nothing
        Me.btnLookup06.EnabledImageFileName = Nothing
        Me.btnLookup06.HighlightColor = System.Drawing.Color.Blue
        Me.btnLookup06.HighlightOnMouseHover = True
        Me.btnLookup06.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.btnLookup06.HighlightRectOffset = 5
        Me.btnLookup06.HighlightWidth = 1.0!
        Me.btnLookup06.Location = New System.Drawing.Point(25, 196)
        Me.btnLookup06.Name = "btnLookup06"
        Me.btnLookup06.Size = New System.Drawing.Size(22, 21)
        Me.btnLookup06.TabIndex = 61
        Me.btnLookup06.Text = "L"
        Me.btnLookup06.UseVisualStyleBackColor = True
        '
        'btnLookup05
        '
        Me.btnLookup05.DisabledImage = Nothing
        Me.btnLookup05.DisabledImageFileName = Nothing
        Me.btnLookup05.EnabledImage = Nothing
        Me.btnLookup05.EnabledImageFileName = Nothing
        Me.btnLookup05.HighlightColor = System.Drawing.Color.Blue
        Me.btnLookup05.HighlightOnMouseHover = True
        Me.btnLookup05.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.btnLookup05.HighlightRectOffset = 5
        Me.btnLookup05.HighlightWidth = 1.0!
        Me.btnLookup05.Location = New System.Drawing.Point(25, 163)
        Me.btnLookup05.Name = "btnLookup05"
        Me.btnLookup05.Size = New System.Drawing.Size(22, 21)
        Me.btnLookup05.TabIndex = 59
        Me.btnLookup05.Text = "L"
        Me.btnLookup05.UseVisualStyleBackColor = True
        '
        'btnLookup04
        '
        Me.btnLookup04.DisabledImage = Nothing
        Me.btnLookup04.DisabledImageFileName = Nothing
        Me.btnLookup04.EnabledImage = Nothing
        Me.btnLookup04.EnabledImageFileName = Nothing
        Me.btnLookup04.HighlightColor = System.Drawing.Color.Blue
        Me.btnLookup04.HighlightOnMouseHover = True
        Me.btnLookup04.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.btnLookup04.HighlightRectOffset = 5
        Me.btnLookup04.HighlightWidth = 1.0!
        Me.btnLookup04.Location = New System.Drawing.Point(25, 130)
        Me.btnLookup04.Name = "btnLookup04"
        Me.btnLookup04.Size = New System.Drawing.Size(22, 21)
        Me.btnLookup04.TabIndex = 57
        Me.btnLookup04.Text = "L"
        Me.btnLookup04.UseVisualStyleBackColor = True
        '
        'btnLookup03
        '
        Me.btnLookup03.DisabledImage = Nothing
        Me.btnLookup03.DisabledImageFileName = Nothing
        Me.btnLookup03.EnabledImage = Nothing
        Me.btnLookup03.EnabledImageFileName = Nothing
        Me.btnLookup03.HighlightColor = System.Drawing.Color.Blue
        Me.btnLookup03.HighlightOnMouseHover = True
        Me.btnLookup03.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.btnLookup03.HighlightRectOffset = 5
        Me.btnLookup03.HighlightWidth = 1.0!
        Me.btnLookup03.Location = New System.Drawing.Point(25, 97)
        Me.btnLookup03.Name = "btnLookup03"
        Me.btnLookup03.Size = New System.Drawing.Size(22, 21)
        Me.btnLookup03.TabIndex = 55
        Me.btnLookup03.Text = "L"
        Me.btnLookup03.UseVisualStyleBackColor = True
        '
        'btnLookup02
        '
        Me.btnLookup02.DisabledImage = Nothing
        Me.btnLookup02.DisabledImageFileName = Nothing
        Me.btnLookup02.EnabledImage = Nothing
        Me.btnLookup02.EnabledImageFileName = Nothing
        Me.btnLookup02.HighlightColor = System.Drawing.Color.Blue
        Me.btnLookup02.HighlightOnMouseHover = True
        Me.btnLookup02.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.btnLookup02.HighlightRectOffset = 5
        Me.btnLookup02.HighlightWidth = 1.0!
        Me.btnLookup02.Location = New System.Drawing.Point(25, 64)
        Me.btnLookup02.Name = "btnLookup02"
        Me.btnLookup02.Size = New System.Drawing.Size(22, 21)
        Me.btnLookup02.TabIndex = 53
        Me.btnLookup02.Text = "L"
        Me.btnLookup02.UseVisualStyleBackColor = True
        '
        'btnLookup01
        '
        Me.btnLookup01.DisabledImage = Nothing
        Me.btnLookup01.DisabledImageFileName = Nothing
        Me.btnLookup01.EnabledImage = Nothing
        Me.btnLookup01.EnabledImageFileName = Nothing
        Me.btnLookup01.HighlightColor = System.Drawing.Color.Blue
        Me.btnLookup01.HighlightOnMouseHover = True
        Me.btnLookup01.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.btnLookup01.HighlightRectOffset = 5
        Me.btnLookup01.HighlightWidth = 1.0!
        Me.btnLookup01.Location = New System.Drawing.Point(25, 31)
        Me.btnLookup01.Name = "btnLookup01"
        Me.btnLookup01.Size = New System.Drawing.Size(22, 21)
        Me.btnLookup01.TabIndex = 51
        Me.btnLookup01.Text = "L"
        Me.btnLookup01.UseVisualStyleBackColor = True
        '
        'qacct10
        '
        Me.qacct10.AcctTitle = ""
        Me.qacct10.AllowDropList = False
        Me.qacct10.AllowLookUp = False
        Me.qacct10.AllowPseudo = true
        Me.qacct10.AllowQuestionMark = true
        Me.qacct10.AllowQuestionMarksHistory = False
        Me.qacct10.AssociateLabelAutoSize = False
        Me.qacct10.AssociateLabelHighlightOnFocus = true
        Me.qacct10.AssociateLabelPadding = 5
        Me.qacct10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnRight
        Me.qacct10.AssociateLabelText = "Set Fields"
        Me.qacct10.BackColor = System.Drawing.Color.White
        Me.qacct10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qacct10.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qacct10.ChangeBackColorOnFocus = true
        Me.qacct10.ClipText = ""
        Me.qacct10.DataName = "Account"
        Me.qacct10.Editable = true
        Me.qacct10.FldCount = 0
        Me.qacct10.FldPresetAllFields = ""
        Me.qacct10.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.qacct10.FormattedText = ""
        Me.qacct10.FormattingEnabled = true
        Me.qacct10.GrowOnGotFocus = false
        Me.qacct10.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qacct10.HasAssociateLabel = true
        Me.qacct10.IsMasterFile = false
        Me.qacct10.Location = New System.Drawing.Point(53, 327)
        Me.qacct10.Name = "qacct10"
        Me.qacct10.PromptChar = Global.Microsoft.VisualBasic.ChrW(95)
        Me.qacct10.PseudoMode = false
        Me.qacct10.SelLength = 0
        Me.qacct10.SelStart = 0
        Me.qacct10.Size = New System.Drawing.Size(354, 22)
        Me.qacct10.TabIndex = 70
        '
        'qacct09
        '
        Me.qacct09.AcctTitle = ""
        Me.qacct09.AllowDropList = False
        Me.qacct09.AllowLookUp = False
        Me.qacct09.AllowPseudo = true
        Me.qacct09.AllowQuestionMark = true
        Me.qacct09.AllowQuestionMarksHistory = False
        Me.qacct09.AssociateLabelAutoSize = False
        Me.qacct09.AssociateLabelHighlightOnFocus = true
        Me.qacct09.AssociateLabelPadding = 5
        Me.qacct09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnRight
        Me.qacct09.AssociateLabelText = "Set Fields"
        Me.qacct09.BackColor = System.Drawing.Color.White
        Me.qacct09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qacct09.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qacct09.ChangeBackColorOnFocus = true
        Me.qacct09.ClipText = ""
        Me.qacct09.DataName = "Account"
        Me.qacct09.Editable = true
        Me.qacct09.FldCount = 0
        Me.qacct09.FldPresetAllFields = ""
        Me.qacct09.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.qacct09.FormattedText = ""
        Me.qacct09.FormattingEnabled = true
        Me.qacct09.GrowOnGotFocus = false
        Me.qacct09.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qacct09.HasAssociateLabel = true
        Me.qacct09.IsMasterFile = false
        Me.qacct09.Location = New System.Drawing.Point(53, 294)
        Me.qacct09.Name = "qacct09"
        Me.qacct09.PromptChar = Global.Microsoft.VisualBasic.ChrW(95)
        Me.qacct09.PseudoMode = false
        Me.qacct09.SelLength = 0
        Me.qacct09.SelStart = 0
        Me.qacct09.Size = New System.Drawing.Size(354, 22)
        Me.qacct09.TabIndex = 68
        '
        'grpRangeSelect
        '
        Me.grpRangeSelect.Controls.Add(Me.TeltanorLabel45)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeTo12)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeFrom12)
        Me.grpRangeSelect.Controls.Add(Me.TeltanorLabel46)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeTo11)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeFrom11)
        Me.grpRangeSelect.Controls.Add(Me.cboFieldName12)
        Me.grpRangeSelect.Controls.Add(Me.cboFieldName11)
        Me.grpRangeSelect.Controls.Add(Me.TeltanorLabel44)
        Me.grpRangeSelect.Controls.Add(Me.TeltanorLabel43)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeTo10)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeFrom10)
        Me.grpRangeSelect.Controls.Add(Me.TeltanorLabel42)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeTo09)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeFrom09)
        Me.grpRangeSelect.Controls.Add(Me.TeltanorLabel41)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeTo08)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeFrom08)
        Me.grpRangeSelect.Controls.Add(Me.TeltanorLabel40)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeTo07)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeFrom07)
        Me.grpRangeSelect.Controls.Add(Me.TeltanorLabel39)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeTo06)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeFrom06)
        Me.grpRangeSelect.Controls.Add(Me.TeltanorLabel38)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeTo05)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeFrom05)
        Me.grpRangeSelect.Controls.Add(Me.TeltanorLabel37)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeTo04)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeFrom04)
        Me.grpRangeSelect.Controls.Add(Me.TeltanorLabel36)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeTo03)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeFrom03)
        Me.grpRangeSelect.Controls.Add(Me.TeltanorLabel35)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeTo02)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeFrom02)
        Me.grpRangeSelect.Controls.Add(Me.TeltanorLabel34)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeTo01)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeFrom01)
        Me.grpRangeSelect.Controls.Add(Me.TeltanorLabel33)
        Me.grpRangeSelect.Controls.Add(Me.cboFieldName10)
        Me.grpRangeSelect.Controls.Add(Me.cboFieldName9)
        Me.grpRangeSelect.Controls.Add(Me.cboFieldName8)
        Me.grpRangeSelect.Controls.Add(Me.cboFieldName7)
        Me.grpRangeSelect.Controls.Add(Me.cboFieldName6)
        Me.grpRangeSelect.Controls.Add(Me.cboFieldName5)
        Me.grpRangeSelect.Controls.Add(Me.cboFieldName4)
        Me.grpRangeSelect.Controls.Add(Me.cboFieldName3)
        Me.grpRangeSelect.Controls.Add(Me.cboFieldName2)
        Me.grpRangeSelect.Controls.Add(Me.cboFieldName1)
        Me.grpRangeSelect.Location = New System.Drawing.Point(428, 3)
        Me.grpRangeSelect.Name = "grpRangeSelect"
        Me.grpRangeSelect.Size = New System.Drawing.Size(312, 368)
        Me.grpRangeSelect.TabIndex = 6
        Me.grpRangeSelect.TabStop = False
        Me.grpRangeSelect.Text = "Ranges"
        '
        'qacct08
        '
        Me.qacct08.AcctTitle = ""
        Me.qacct08.AllowDropList = False
        Me.qacct08.AllowLookUp = False
        Me.qacct08.AllowPseudo = true
        Me.qacct08.AllowQuestionMark = true
        Me.qacct08.AllowQuestionMarksHistory = False
        Me.qacct08.AssociateLabelAutoSize = False
        Me.qacct08.AssociateLabelHighlightOnFocus = true
        Me.qacct08.AssociateLabelPadding = 5
        Me.qacct08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnRight
        Me.qacct08.AssociateLabelText = "Set Fields"
        Me.qacct08.BackColor = System.Drawing.Color.White
        Me.qacct08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qacct08.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qacct08.ChangeBackColorOnFocus = true
        Me.qacct08.ClipText = ""
        Me.qacct08.DataName = "Account"
        Me.qacct08.Editable = true
        Me.qacct08.FldCount = 0
        Me.qacct08.FldPresetAllFields = ""
        Me.qacct08.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.qacct08.FormattedText = ""
        Me.qacct08.FormattingEnabled = true
        Me.qacct08.GrowOnGotFocus = false
        Me.qacct08.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qacct08.HasAssociateLabel = true
        Me.qacct08.IsMasterFile = false
        Me.qacct08.Location = New System.Drawing.Point(53, 261)
        Me.qacct08.Name = "qacct08"
        Me.qacct08.PromptChar = Global.Microsoft.VisualBasic.ChrW(95)
        Me.qacct08.PseudoMode = false
        Me.qacct08.SelLength = 0
        Me.qacct08.SelStart = 0
        Me.qacct08.Size = New System.Drawing.Size(354, 22)
        Me.qacct08.TabIndex = 66
        '
        'qacct07
        '
        Me.qacct07.AcctTitle = ""
        Me.qacct07.AllowDropList = False
        Me.qacct07.AllowLookUp = False
        Me.qacct07.AllowPseudo = true
        Me.qacct07.AllowQuestionMark = true
        Me.qacct07.AllowQuestionMarksHistory = False
        Me.qacct07.AssociateLabelAutoSize = False
        Me.qacct07.AssociateLabelHighlightOnFocus = true
        Me.qacct07.AssociateLabelPadding = 5
        Me.qacct07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnRight
        Me.qacct07.AssociateLabelText = "Set Fields"
        Me.qacct07.BackColor = System.Drawing.Color.White
        Me.qacct07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qacct07.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qacct07.ChangeBackColorOnFocus = true
        Me.qacct07.ClipText = ""
        Me.qacct07.DataName = "Account"
        Me.qacct07.Editable = true
        Me.qacct07.FldCount = 0
        Me.qacct07.FldPresetAllFields = ""
        Me.qacct07.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.qacct07.FormattedText = ""
        Me.qacct07.FormattingEnabled = true
        Me.qacct07.GrowOnGotFocus = false
        Me.qacct07.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qacct07.HasAssociateLabel = true
        Me.qacct07.IsMasterFile = false
        Me.qacct07.Location = New System.Drawing.Point(53, 228)
        Me.qacct07.Name = "qacct07"
        Me.qacct07.PromptChar = Global.Microsoft.VisualBasic.ChrW(95)
        Me.qacct07.PseudoMode = false
        Me.qacct07.SelLength = 0
        Me.qacct07.SelStart = 0
        Me.qacct07.Size = New System.Drawing.Size(354, 22)
        Me.qacct07.TabIndex = 64
        '
        'qacct06
        '
        Me.qacct06.AcctTitle = ""
        Me.qacct06.AllowDropList = False
        Me.qacct06.AllowLookUp = False
        Me.qacct06.AllowPseudo = true
        Me.qacct06.AllowQuestionMark = true
        Me.qacct06.AllowQuestionMarksHistory = False
        Me.qacct06.AssociateLabelAutoSize = False
        Me.qacct06.AssociateLabelHighlightOnFocus = true
        Me.qacct06.AssociateLabelPadding = 5
        Me.qacct06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnRight
        Me.qacct06.AssociateLabelText = "Set Fields"
        Me.qacct06.BackColor = System.Drawing.Color.White
        Me.qacct06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qacct06.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qacct06.ChangeBackColorOnFocus = true
        Me.qacct06.ClipText = ""
        Me.qacct06.DataName = "Account"
        Me.qacct06.Editable = true
        Me.qacct06.FldCount = 0
        Me.qacct06.FldPresetAllFields = ""
        Me.qacct06.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.qacct06.FormattedText = ""
        Me.qacct06.FormattingEnabled = true
        Me.qacct06.GrowOnGotFocus = false
        Me.qacct06.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qacct06.HasAssociateLabel = true
        Me.qacct06.IsMasterFile = false
        Me.qacct06.Location = New System.Drawing.Point(53, 195)
        Me.qacct06.Name = "qacct06"
        Me.qacct06.PromptChar = Global.Microsoft.VisualBasic.ChrW(95)
        Me.qacct06.PseudoMode = false
        Me.qacct06.SelLength = 0
        Me.qacct06.SelStart = 0
        Me.qacct06.Size = New System.Drawing.Size(354, 22)
        Me.qacct06.TabIndex = 62
        '
        'grpAcctSelect
        '
        Me.grpAcctSelect.BackColor = System.Drawing.Color.Transparent
        Me.grpAcctSelect.Controls.Add(Me.btnLookup10)
        Me.grpAcctSelect.Controls.Add(Me.btnLookup09)
        Me.grpAcctSelect.Controls.Add(Me.btnLookup08)
        Me.grpAcctSelect.Controls.Add(Me.btnLookup07)
        Me.grpAcctSelect.Controls.Add(Me.btnLookup06)
        Me.grpAcctSelect.Controls.Add(Me.btnLookup05)
        Me.grpAcctSelect.Controls.Add(Me.btnLookup04)
        Me.grpAcctSelect.Controls.Add(Me.btnLookup03)
        Me.grpAcctSelect.Controls.Add(Me.btnLookup02)
        Me.grpAcctSelect.Controls.Add(Me.btnLookup01)
        Me.grpAcctSelect.Controls.Add(Me.qacct10)
        Me.grpAcctSelect.Controls.Add(Me.qacct09)
        Me.grpAcctSelect.Controls.Add(Me.qacct08)
        Me.grpAcctSelect.Controls.Add(Me.qacct07)
        Me.grpAcctSelect.Controls.Add(Me.qacct06)
        Me.grpAcctSelect.Controls.Add(Me.qacct05)
        Me.grpAcctSelect.Controls.Add(Me.qacct04)
        Me.grpAcctSelect.Controls.Add(Me.qacct03)
        Me.grpAcctSelect.Controls.Add(Me.qacct02)
        Me.grpAcctSelect.Controls.Add(Me.qacct01)
        Me.grpAcctSelect.Location = New System.Drawing.Point(3, 3)
        Me.grpAcctSelect.Name = "grpAcctSelect"
        Me.grpAcctSelect.Size = New System.Drawing.Size(419, 368)
        Me.grpAcctSelect.TabIndex = 5
        Me.grpAcctSelect.TabStop = False
        Me.grpAcctSelect.Text = "Accounts"
        '
        'qacct05
        '
        Me.qacct05.AcctTitle = ""
        Me.qacct05.AllowDropList = False
        Me.qacct05.AllowLookUp = False
        Me.qacct05.AllowPseudo = true
        Me.qacct05.AllowQuestionMark = true
        Me.qacct05.AllowQuestionMarksHistory = False
        Me.qacct05.AssociateLabelAutoSize = False
        Me.qacct05.AssociateLabelHighlightOnFocus = true
        Me.qacct05.AssociateLabelPadding = 5
        Me.qacct05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnRight
        Me.qacct05.AssociateLabelText = "Set Fields"
        Me.qacct05.BackColor = System.Drawing.Color.White
        Me.qacct05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qacct05.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qacct05.ChangeBackColorOnFocus = true
        Me.qacct05.ClipText = ""
        Me.qacct05.DataName = "Account"
        Me.qacct05.Editable = true
        Me.qacct05.FldCount = 0
        Me.qacct05.FldPresetAllFields = ""
        Me.qacct05.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.qacct05.FormattedText = ""
        Me.qacct05.FormattingEnabled = true
        Me.qacct05.GrowOnGotFocus = false
        Me.qacct05.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qacct05.HasAssociateLabel = true
        Me.qacct05.IsMasterFile = false
        Me.qacct05.Location = New System.Drawing.Point(53, 162)
        Me.qacct05.Name = "qacct05"
        Me.qacct05.PromptChar = Global.Microsoft.VisualBasic.ChrW(95)
        Me.qacct05.PseudoMode = false
        Me.qacct05.SelLength = 0
        Me.qacct05.SelStart = 0
        Me.qacct05.Size = New System.Drawing.Size(354, 22)
        Me.qacct05.TabIndex = 60
        '
        'qacct04
        '
        Me.qacct04.AcctTitle = ""
        Me.qacct04.AllowDropList = False
        Me.qacct04.AllowLookUp = False
        Me.qacct04.AllowPseudo = true
        Me.qacct04.AllowQuestionMark = true
        Me.qacct04.AllowQuestionMarksHistory = False
        Me.qacct04.AssociateLabelAutoSize = False
        Me.qacct04.AssociateLabelHighlightOnFocus = true
        Me.qacct04.AssociateLabelPadding = 5
        Me.qacct04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnRight
        Me.qacct04.AssociateLabelText = "Set Fields"
        Me.qacct04.BackColor = System.Drawing.Color.White
        Me.qacct04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qacct04.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qacct04.ChangeBackColorOnFocus = true
        Me.qacct04.ClipText = ""
        Me.qacct04.DataName = "Account"
        Me.qacct04.Editable = true
        Me.qacct04.FldCount = 0
        Me.qacct04.FldPresetAllFields = ""
        Me.qacct04.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.qacct04.FormattedText = ""
        Me.qacct04.FormattingEnabled = true
        Me.qacct04.GrowOnGotFocus = false
        Me.qacct04.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qacct04.HasAssociateLabel = true
        Me.qacct04.IsMasterFile = false
        Me.qacct04.Location = New System.Drawing.Point(53, 129)
        Me.qacct04.Name = "qacct04"
        Me.qacct04.PromptChar = Global.Microsoft.VisualBasic.ChrW(95)
        Me.qacct04.PseudoMode = false
        Me.qacct04.SelLength = 0
        Me.qacct04.SelStart = 0
        Me.qacct04.Size = New System.Drawing.Size(354, 22)
        Me.qacct04.TabIndex = 58
        '
        'qacct03
        '
        Me.qacct03.AcctTitle = ""
        Me.qacct03.AllowDropList = False
        Me.qacct03.AllowLookUp = False
        Me.qacct03.AllowPseudo = true
        Me.qacct03.AllowQuestionMark = true
        Me.qacct03.AllowQuestionMarksHistory = False
        Me.qacct03.AssociateLabelAutoSize = False
        Me.qacct03.AssociateLabelHighlightOnFocus = true
        Me.qacct03.AssociateLabelPadding = 5
        Me.qacct03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnRight
        Me.qacct03.AssociateLabelText = "Set Fields"
        Me.qacct03.BackColor = System.Drawing.Color.White
        Me.qacct03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qacct03.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qacct03.ChangeBackColorOnFocus = true
        Me.qacct03.ClipText = ""
        Me.qacct03.DataName = "Account"
        Me.qacct03.Editable = true
        Me.qacct03.FldCount = 0
        Me.qacct03.FldPresetAllFields = ""
        Me.qacct03.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.qacct03.FormattedText = ""
        Me.qacct03.FormattingEnabled = true
        Me.qacct03.GrowOnGotFocus = false
        Me.qacct03.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qacct03.HasAssociateLabel = true
        Me.qacct03.IsMasterFile = false
        Me.qacct03.Location = New System.Drawing.Point(53, 96)
        Me.qacct03.Name = "qacct03"
        Me.qacct03.PromptChar = Global.Microsoft.VisualBasic.ChrW(95)
        Me.qacct03.PseudoMode = false
        Me.qacct03.SelLength = 0
        Me.qacct03.SelStart = 0
        Me.qacct03.Size = New System.Drawing.Size(354, 22)
        Me.qacct03.TabIndex = 56
        '
        'qacct02
        '
        Me.qacct02.AcctTitle = ""
        Me.qacct02.AllowDropList = False
        Me.qacct02.AllowLookUp = False
        Me.qacct02.AllowPseudo = true
        Me.qacct02.AllowQuestionMark = true
        Me.qacct02.AllowQuestionMarksHistory = False
        Me.qacct02.AssociateLabelAutoSize = False
        Me.qacct02.AssociateLabelHighlightOnFocus = true
        Me.qacct02.AssociateLabelPadding = 5
        Me.qacct02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnRight
        Me.qacct02.AssociateLabelText = "Set Fields"
        Me.qacct02.BackColor = System.Drawing.Color.White
        Me.qacct02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qacct02.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qacct02.ChangeBackColorOnFocus = true
        Me.qacct02.ClipText = ""
        Me.qacct02.DataName = "Account"
        Me.qacct02.Editable = true
        Me.qacct02.FldCount = 0
        Me.qacct02.FldPresetAllFields = ""
        Me.qacct02.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.qacct02.FormattedText = ""
        Me.qacct02.FormattingEnabled = true
        Me.qacct02.GrowOnGotFocus = false
        Me.qacct02.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qacct02.HasAssociateLabel = true
        Me.qacct02.IsMasterFile = false
        Me.qacct02.Location = New System.Drawing.Point(53, 63)
        Me.qacct02.Name = "qacct02"
        Me.qacct02.PromptChar = Global.Microsoft.VisualBasic.ChrW(95)
        Me.qacct02.PseudoMode = false
        Me.qacct02.SelLength = 0
        Me.qacct02.SelStart = 0
        Me.qacct02.Size = New System.Drawing.Size(354, 22)
        Me.qacct02.TabIndex = 54
        '
        'qacct01
        '
        Me.qacct01.AcctTitle = "Set Fields"
        Me.qacct01.AllowDropList = False
        Me.qacct01.AllowLookUp = False
        Me.qacct01.AllowPseudo = true
        Me.qacct01.AllowQuestionMark = true
        Me.qacct01.AllowQuestionMarksHistory = False
        Me.qacct01.AssociateLabelAutoSize = False
        Me.qacct01.AssociateLabelHighlightOnFocus = true
        Me.qacct01.AssociateLabelPadding = 5
        Me.qacct01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LabelOnRight
        Me.qacct01.AssociateLabelText = "Set Fields"
        Me.qacct01.BackColor = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qacct01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qacct01.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qacct01.ChangeBackColorOnFocus = true
        Me.qacct01.ClipText = ""
        Me.qacct01.DataName = "Account"
        Me.qacct01.Editable = true
        Me.qacct01.FldCount = 0
        Me.qacct01.FldPresetAllFields = ""
        Me.qacct01.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.qacct01.FormattedText = ""
        Me.qacct01.FormattingEnabled = true
        Me.qacct01.GrowOnGotFocus = false
        Me.qacct01.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qacct01.HasAssociateLabel = true
        Me.qacct01.IsMasterFile = false
        Me.qacct01.Location = New System.Drawing.Point(53, 30)
        Me.qacct01.Name = "qacct01"
        Me.qacct01.PromptChar = Global.Microsoft.VisualBasic.ChrW(95)
        Me.qacct01.PseudoMode = false
        Me.qacct01.SelLength = 0
        Me.qacct01.SelStart = 0
        Me.qacct01.Size = New System.Drawing.Size(354, 22)
        Me.qacct01.TabIndex = 52
        '
        'ucAccountSelection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpRangeSelect)
        Me.Controls.Add(Me.grpAcctSelect)
        Me.Name = "ucAccountSelection"
        Me.Size = New System.Drawing.Size(750, 378)
        Me.grpRangeSelect.ResumeLayout(false)
        Me.grpRangeSelect.PerformLayout
        Me.grpAcctSelect.ResumeLayout(false)
        Me.ResumeLayout(false)

End Sub

End Class
