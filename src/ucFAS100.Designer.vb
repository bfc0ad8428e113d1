<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFAS100
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpGroupBox = New System.Windows.Forms.GroupBox()
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.qtxtReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.cmbDetailSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.qtxtEndTag = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qtxtBegTag = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblDateRange = New System.Windows.Forms.Label()
        Me.qdtpDateFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qdtpDateTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblDash = New System.Windows.Forms.Label()
        Me.cmbEndLocation = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmbBegLocation = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboCategoryTo = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.cboCategoryFrom = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.grpGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpGroupBox.Controls.Add(Me.lblDateRange)
        Me.grpGroupBox.Controls.Add(Me.qdtpDateFrom)
        Me.grpGroupBox.Controls.Add(Me.qdtpDateTo)
        Me.grpGroupBox.Controls.Add(Me.lblDash)
        Me.grpGroupBox.Controls.Add(Me.cmbEndLocation)
        Me.grpGroupBox.Controls.Add(Me.Label6)
        Me.grpGroupBox.Controls.Add(Me.cmbBegLocation)
        Me.grpGroupBox.Controls.Add(Me.Label7)
        Me.grpGroupBox.Controls.Add(Me.Label3)
        Me.grpGroupBox.Controls.Add(Me.Label5)
        Me.grpGroupBox.Controls.Add(Me.cboCategoryTo)
        Me.grpGroupBox.Controls.Add(Me.cboCategoryFrom)
        Me.grpGroupBox.Controls.Add(Me.Label2)
        Me.grpGroupBox.Controls.Add(Me.qtxtEndTag)
        Me.grpGroupBox.Controls.Add(Me.Label1)
        Me.grpGroupBox.Controls.Add(Me.qtxtBegTag)
        Me.grpGroupBox.Controls.Add(Me.cmbDetailSort)
        Me.grpGroupBox.Controls.Add(Me.Label4)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Location = New System.Drawing.Point(14, 14)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(570, 321)
        Me.grpGroupBox.TabIndex = 2
        Me.grpGroupBox.TabStop = False
        '
        'lblReptName
        '
        Me.lblReptName.AutoSize = True
        Me.lblReptName.Location = New System.Drawing.Point(131, 24)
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
        Me.qtxtReportName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.cclLeft
        Me.qtxtReportName.AssociateLabelText = Nothing
        Me.qtxtReportName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportName.ChangeBackColorOnFocus = True
        Me.qtxtReportName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtReportName.Editable = True
        Me.qtxtReportName.EnforceLowerCase = False
        Me.qtxtReportName.EnforceNormalCase = False
        Me.qtxtReportName.EnforceUpperCase = False
        Me.qtxtReportName.HasAssociateLabel = False
        Me.qtxtReportName.Location = New System.Drawing.Point(202, 21)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = 2
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReportName.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtReportName.TabIndex = 1
        '
        'cmbDetailSort
        '
        Me.cmbDetailSort.AssociateLabel = Nothing
        Me.cmbDetailSort.AssociateLabelAutoSize = False
        Me.cmbDetailSort.AssociateLabelHighlightOnFocus = False
        Me.cmbDetailSort.AssociateLabelPadding = 0
        Me.cmbDetailSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.cclLeft
        Me.cmbDetailSort.AssociateLabelText = Nothing
        Me.cmbDetailSort.BackColor = System.Drawing.Color.White
        Me.cmbDetailSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cmbDetailSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDetailSort.Editable = True
        Me.cmbDetailSort.FormattingEnabled = True
        Me.cmbDetailSort.GrowOnGotFocus = False
        Me.cmbDetailSort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qgfNone
        Me.cmbDetailSort.HasAssociateLabel = False
        Me.cmbDetailSort.IsMasterFile = False
        Me.cmbDetailSort.Location = New System.Drawing.Point(202, 57)
        Me.cmbDetailSort.Name = "cmbDetailSort"
        Me.cmbDetailSort.Size = New System.Drawing.Size(233, 21)
        Me.cmbDetailSort.TabIndex = 195
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(137, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.TabIndex = 196
        Me.Label4.Text = "Sequence:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(131, 122)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 13)
        Me.Label2.TabIndex = 202
        Me.Label2.Text = "Ending Tag:"
        '
        'qtxtEndTag
        '
        Me.qtxtEndTag.AllowNegativeNumbers = False
        Me.qtxtEndTag.AssociateLabel = Nothing
        Me.qtxtEndTag.AssociateLabelAutoSize = False
        Me.qtxtEndTag.AssociateLabelHighlightOnFocus = False
        Me.qtxtEndTag.AssociateLabelPadding = 0
        Me.qtxtEndTag.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.cclLeft
        Me.qtxtEndTag.AssociateLabelText = Nothing
        Me.qtxtEndTag.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEndTag.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEndTag.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEndTag.ChangeBackColorOnFocus = True
        Me.qtxtEndTag.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtEndTag.Editable = True
        Me.qtxtEndTag.EnforceLowerCase = False
        Me.qtxtEndTag.EnforceNormalCase = False
        Me.qtxtEndTag.EnforceUpperCase = False
        Me.qtxtEndTag.HasAssociateLabel = False
        Me.qtxtEndTag.Location = New System.Drawing.Point(202, 119)
        Me.qtxtEndTag.MaxLength = 10
        Me.qtxtEndTag.MoneyPrecision = 2
        Me.qtxtEndTag.Name = "qtxtEndTag"
        Me.qtxtEndTag.Size = New System.Drawing.Size(80, 20)
        Me.qtxtEndTag.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtEndTag.TabIndex = 201
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(117, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 13)
        Me.Label1.TabIndex = 200
        Me.Label1.Text = "Beginning Tag:"
        '
        'qtxtBegTag
        '
        Me.qtxtBegTag.AllowNegativeNumbers = False
        Me.qtxtBegTag.AssociateLabel = Nothing
        Me.qtxtBegTag.AssociateLabelAutoSize = False
        Me.qtxtBegTag.AssociateLabelHighlightOnFocus = False
        Me.qtxtBegTag.AssociateLabelPadding = 0
        Me.qtxtBegTag.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.cclLeft
        Me.qtxtBegTag.AssociateLabelText = Nothing
        Me.qtxtBegTag.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBegTag.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBegTag.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBegTag.ChangeBackColorOnFocus = True
        Me.qtxtBegTag.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtBegTag.Editable = True
        Me.qtxtBegTag.EnforceLowerCase = False
        Me.qtxtBegTag.EnforceNormalCase = False
        Me.qtxtBegTag.EnforceUpperCase = False
        Me.qtxtBegTag.HasAssociateLabel = False
        Me.qtxtBegTag.Location = New System.Drawing.Point(202, 93)
        Me.qtxtBegTag.MaxLength = 10
        Me.qtxtBegTag.MoneyPrecision = 2
        Me.qtxtBegTag.Name = "qtxtBegTag"
        Me.qtxtBegTag.Size = New System.Drawing.Size(80, 20)
        Me.qtxtBegTag.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtBegTag.TabIndex = 199
        '
        'lblDateRange
        '
        Me.lblDateRange.AutoSize = True
        Me.lblDateRange.Location = New System.Drawing.Point(92, 290)
        Me.lblDateRange.Name = "lblDateRange"
        Me.lblDateRange.Size = New System.Drawing.Size(104, 13)
        Me.lblDateRange.TabIndex = 221
        Me.lblDateRange.Text = "Date Acquired From:"
        Me.lblDateRange.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdtpDateFrom
        '
        Me.qdtpDateFrom.AssociateLabel = Nothing
        Me.qdtpDateFrom.AssociateLabelAutoSize = False
        Me.qdtpDateFrom.AssociateLabelHighlightOnFocus = False
        Me.qdtpDateFrom.AssociateLabelPadding = 0
        Me.qdtpDateFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.cclLeft
        Me.qdtpDateFrom.AssociateLabelText = Nothing
        Me.qdtpDateFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpDateFrom.ChangeBackColorOnFocus = True
        Me.qdtpDateFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdtpDateFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.dtoeLeaveAsIs
        Me.qdtpDateFrom.DateOnScreen = New Date(2014, 12, 19, 0, 0, 0, 0)
        Me.qdtpDateFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.dtCharacterNoTime
        Me.qdtpDateFrom.Editable = True
        Me.qdtpDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpDateFrom.HasAssociateLabel = False
        Me.qdtpDateFrom.Location = New System.Drawing.Point(202, 285)
        Me.qdtpDateFrom.Name = "qdtpDateFrom"
        Me.qdtpDateFrom.Size = New System.Drawing.Size(105, 20)
        Me.qdtpDateFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.dpsOptional
        Me.qdtpDateFrom.TabIndex = 219
        Me.qdtpDateFrom.TabStop = False
        Me.qdtpDateFrom.Value = New Date(2014, 12, 19, 0, 0, 0, 0)
        '
        'qdtpDateTo
        '
        Me.qdtpDateTo.AssociateLabel = Nothing
        Me.qdtpDateTo.AssociateLabelAutoSize = False
        Me.qdtpDateTo.AssociateLabelHighlightOnFocus = False
        Me.qdtpDateTo.AssociateLabelPadding = 0
        Me.qdtpDateTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.cclLeft
        Me.qdtpDateTo.AssociateLabelText = Nothing
        Me.qdtpDateTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpDateTo.ChangeBackColorOnFocus = True
        Me.qdtpDateTo.CustomFormat = "MM/dd/yyyy"
        Me.qdtpDateTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.dtoeLeaveAsIs
        Me.qdtpDateTo.DateOnScreen = New Date(2014, 12, 19, 0, 0, 0, 0)
        Me.qdtpDateTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.dtCharacterNoTime
        Me.qdtpDateTo.Editable = True
        Me.qdtpDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpDateTo.HasAssociateLabel = False
        Me.qdtpDateTo.Location = New System.Drawing.Point(362, 286)
        Me.qdtpDateTo.Name = "qdtpDateTo"
        Me.qdtpDateTo.Size = New System.Drawing.Size(105, 20)
        Me.qdtpDateTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.dpsOptional
        Me.qdtpDateTo.TabIndex = 220
        Me.qdtpDateTo.TabStop = False
        Me.qdtpDateTo.Value = New Date(2014, 12, 19, 0, 0, 0, 0)
        '
        'lblDash
        '
        Me.lblDash.AutoSize = True
        Me.lblDash.Location = New System.Drawing.Point(327, 290)
        Me.lblDash.Name = "lblDash"
        Me.lblDash.Size = New System.Drawing.Size(26, 13)
        Me.lblDash.TabIndex = 222
        Me.lblDash.Text = "To :"
        '
        'cmbEndLocation
        '
        Me.cmbEndLocation.AssociateLabel = Nothing
        Me.cmbEndLocation.AssociateLabelAutoSize = False
        Me.cmbEndLocation.AssociateLabelHighlightOnFocus = False
        Me.cmbEndLocation.AssociateLabelPadding = 0
        Me.cmbEndLocation.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.cclLeft
        Me.cmbEndLocation.AssociateLabelText = Nothing
        Me.cmbEndLocation.BackColor = System.Drawing.Color.White
        Me.cmbEndLocation.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cmbEndLocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEndLocation.Editable = True
        Me.cmbEndLocation.FormattingEnabled = True
        Me.cmbEndLocation.GrowOnGotFocus = False
        Me.cmbEndLocation.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qgfNone
        Me.cmbEndLocation.HasAssociateLabel = False
        Me.cmbEndLocation.IsMasterFile = False
        Me.cmbEndLocation.Location = New System.Drawing.Point(202, 246)
        Me.cmbEndLocation.Name = "cmbEndLocation"
        Me.cmbEndLocation.Size = New System.Drawing.Size(333, 21)
        Me.cmbEndLocation.TabIndex = 216
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(109, 249)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 13)
        Me.Label6.TabIndex = 218
        Me.Label6.Text = "Ending Location:"
        '
        'cmbBegLocation
        '
        Me.cmbBegLocation.AssociateLabel = Nothing
        Me.cmbBegLocation.AssociateLabelAutoSize = False
        Me.cmbBegLocation.AssociateLabelHighlightOnFocus = False
        Me.cmbBegLocation.AssociateLabelPadding = 0
        Me.cmbBegLocation.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.cclLeft
        Me.cmbBegLocation.AssociateLabelText = Nothing
        Me.cmbBegLocation.BackColor = System.Drawing.Color.White
        Me.cmbBegLocation.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cmbBegLocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBegLocation.Editable = True
        Me.cmbBegLocation.FormattingEnabled = True
        Me.cmbBegLocation.GrowOnGotFocus = False
        Me.cmbBegLocation.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qgfNone
        Me.cmbBegLocation.HasAssociateLabel = False
        Me.cmbBegLocation.IsMasterFile = False
        Me.cmbBegLocation.Location = New System.Drawing.Point(202, 219)
        Me.cmbBegLocation.Name = "cmbBegLocation"
        Me.cmbBegLocation.Size = New System.Drawing.Size(333, 21)
        Me.cmbBegLocation.TabIndex = 215
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(95, 222)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(101, 13)
        Me.Label7.TabIndex = 217
        Me.Label7.Text = "Beginning Location:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(108, 186)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 13)
        Me.Label3.TabIndex = 214
        Me.Label3.Text = "Ending Category:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(94, 159)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 13)
        Me.Label5.TabIndex = 213
        Me.Label5.Text = "Beginning Category:"
        '
        'cboCategoryTo
        '
        Me.cboCategoryTo.AssociateLabel = Nothing
        Me.cboCategoryTo.AssociateLabelAutoSize = False
        Me.cboCategoryTo.AssociateLabelHighlightOnFocus = False
        Me.cboCategoryTo.AssociateLabelPadding = 0
        Me.cboCategoryTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.cclLeft
        Me.cboCategoryTo.AssociateLabelText = Nothing
        Me.cboCategoryTo.BackColor = System.Drawing.Color.White
        Me.cboCategoryTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboCategoryTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCategoryTo.Editable = True
        Me.cboCategoryTo.FormattingEnabled = True
        Me.cboCategoryTo.GrowOnGotFocus = False
        Me.cboCategoryTo.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qgfNone
        Me.cboCategoryTo.HasAssociateLabel = False
        Me.cboCategoryTo.IsMasterFile = False
        Me.cboCategoryTo.Location = New System.Drawing.Point(202, 183)
        Me.cboCategoryTo.Name = "cboCategoryTo"
        Me.cboCategoryTo.Size = New System.Drawing.Size(333, 21)
        Me.cboCategoryTo.TabIndex = 212
        '
        'cboCategoryFrom
        '
        Me.cboCategoryFrom.AssociateLabel = Nothing
        Me.cboCategoryFrom.AssociateLabelAutoSize = False
        Me.cboCategoryFrom.AssociateLabelHighlightOnFocus = False
        Me.cboCategoryFrom.AssociateLabelPadding = 0
        Me.cboCategoryFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.cclLeft
        Me.cboCategoryFrom.AssociateLabelText = Nothing
        Me.cboCategoryFrom.BackColor = System.Drawing.Color.White
        Me.cboCategoryFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboCategoryFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCategoryFrom.Editable = True
        Me.cboCategoryFrom.FormattingEnabled = True
        Me.cboCategoryFrom.GrowOnGotFocus = False
        Me.cboCategoryFrom.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qgfNone
        Me.cboCategoryFrom.HasAssociateLabel = False
        Me.cboCategoryFrom.IsMasterFile = False
        Me.cboCategoryFrom.Location = New System.Drawing.Point(202, 156)
        Me.cboCategoryFrom.Name = "cboCategoryFrom"
        Me.cboCategoryFrom.Size = New System.Drawing.Size(333, 21)
        Me.cboCategoryFrom.TabIndex = 211
        '
        'ucFAS100
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucFAS100"
        Me.Size = New System.Drawing.Size(598, 349)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents qtxtReportName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents cmbDetailSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents qtxtEndTag As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qtxtBegTag As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblDateRange As System.Windows.Forms.Label
    Friend WithEvents qdtpDateFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdtpDateTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblDash As System.Windows.Forms.Label
    Friend WithEvents cmbEndLocation As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbBegLocation As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboCategoryTo As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents cboCategoryFrom As TELTANORSystem.GUI.Controls.TELTANORComboBox
End Class
