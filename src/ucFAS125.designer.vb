Imports TELTANORSystem

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFAS125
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
        Me.lblDateRange = New System.Windows.Forms.Label()
        Me.qdtpPeriodEnd = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.cmbEndLocation = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmbBegLocation = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboCategoryTo = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.cboCategoryFrom = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.qtxtReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qtxtSkipLessThan = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.grpGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpGroupBox.Controls.Add(Me.Label1)
        Me.grpGroupBox.Controls.Add(Me.qtxtSkipLessThan)
        Me.grpGroupBox.Controls.Add(Me.lblDateRange)
        Me.grpGroupBox.Controls.Add(Me.qdtpPeriodEnd)
        Me.grpGroupBox.Controls.Add(Me.cmbEndLocation)
        Me.grpGroupBox.Controls.Add(Me.Label6)
        Me.grpGroupBox.Controls.Add(Me.cmbBegLocation)
        Me.grpGroupBox.Controls.Add(Me.Label7)
        Me.grpGroupBox.Controls.Add(Me.Label3)
        Me.grpGroupBox.Controls.Add(Me.Label5)
        Me.grpGroupBox.Controls.Add(Me.cboCategoryTo)
        Me.grpGroupBox.Controls.Add(Me.cboCategoryFrom)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Location = New System.Drawing.Point(14, 14)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(532, 254)
        Me.grpGroupBox.TabIndex = 2
        Me.grpGroupBox.TabStop = False
        '
        'lblDateRange
        '
        Me.lblDateRange.AutoSize = True
        Me.lblDateRange.Location = New System.Drawing.Point(60, 187)
        Me.lblDateRange.Name = "lblDateRange"
        Me.lblDateRange.Size = New System.Drawing.Size(102, 13)
        Me.lblDateRange.TabIndex = 247
        Me.lblDateRange.Text = "Period Ending Date:"
        Me.lblDateRange.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdtpPeriodEnd
        '
        Me.qdtpPeriodEnd.AssociateLabel = Nothing
        Me.qdtpPeriodEnd.AssociateLabelAutoSize = False
        Me.qdtpPeriodEnd.AssociateLabelHighlightOnFocus = False
        Me.qdtpPeriodEnd.AssociateLabelPadding = 0
        Me.qdtpPeriodEnd.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdtpPeriodEnd.AssociateLabelText = Nothing
        Me.qdtpPeriodEnd.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpPeriodEnd.ChangeBackColorOnFocus = True
        Me.qdtpPeriodEnd.CustomFormat = "MM/dd/yyyy"
        Me.qdtpPeriodEnd.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Null
        Me.qdtpPeriodEnd.DateOnScreen = New Date(2014, 12, 19, 0, 0, 0, 0)
        Me.qdtpPeriodEnd.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMddyyyy
        Me.qdtpPeriodEnd.Editable = True
        Me.qdtpPeriodEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpPeriodEnd.HasAssociateLabel = False
        Me.qdtpPeriodEnd.Location = New System.Drawing.Point(168, 184)
        Me.qdtpPeriodEnd.Name = "qdtpPeriodEnd"
        Me.qdtpPeriodEnd.Size = New System.Drawing.Size(105, 20)
        Me.qdtpPeriodEnd.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.ControlMode
        Me.qdtpPeriodEnd.TabIndex = 241
        Me.qdtpPeriodEnd.TabStop = False
        Me.qdtpPeriodEnd.Value = New Date(2014, 12, 19, 0, 0, 0, 0)
        '
        'cmbEndLocation
        '
        Me.cmbEndLocation.AssociateLabel = Nothing
        Me.cmbEndLocation.AssociateLabelAutoSize = False
        Me.cmbEndLocation.AssociateLabelHighlightOnFocus = False
        Me.cmbEndLocation.AssociateLabelPadding = 0
        Me.cmbEndLocation.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.cmbEndLocation.AssociateLabelText = Nothing
        Me.cmbEndLocation.BackColor = System.Drawing.Color.White
        Me.cmbEndLocation.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cmbEndLocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEndLocation.Editable = True
        Me.cmbEndLocation.FormattingEnabled = True
        Me.cmbEndLocation.GrowOnGotFocus = False
        Me.cmbEndLocation.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cmbEndLocation.HasAssociateLabel = False
        Me.cmbEndLocation.IsMasterFile = False
        Me.cmbEndLocation.Location = New System.Drawing.Point(168, 83)
        Me.cmbEndLocation.Name = "cmbEndLocation"
        Me.cmbEndLocation.Size = New System.Drawing.Size(333, 21)
        Me.cmbEndLocation.TabIndex = 238
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(75, 86)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 13)
        Me.Label6.TabIndex = 246
        Me.Label6.Text = "Ending Location:"
        '
        'cmbBegLocation
        '
        Me.cmbBegLocation.AssociateLabel = Nothing
        Me.cmbBegLocation.AssociateLabelAutoSize = False
        Me.cmbBegLocation.AssociateLabelHighlightOnFocus = False
        Me.cmbBegLocation.AssociateLabelPadding = 0
        Me.cmbBegLocation.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.cmbBegLocation.AssociateLabelText = Nothing
        Me.cmbBegLocation.BackColor = System.Drawing.Color.White
        Me.cmbBegLocation.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cmbBegLocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBegLocation.Editable = True
        Me.cmbBegLocation.FormattingEnabled = True
        Me.cmbBegLocation.GrowOnGotFocus = False
        Me.cmbBegLocation.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cmbBegLocation.HasAssociateLabel = False
        Me.cmbBegLocation.IsMasterFile = False
        Me.cmbBegLocation.Location = New System.Drawing.Point(168, 56)
        Me.cmbBegLocation.Name = "cmbBegLocation"
        Me.cmbBegLocation.Size = New System.Drawing.Size(333, 21)
        Me.cmbBegLocation.TabIndex = 237
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(61, 59)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(101, 13)
        Me.Label7.TabIndex = 245
        Me.Label7.Text = "Beginning Location:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(74, 151)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 13)
        Me.Label3.TabIndex = 244
        Me.Label3.Text = "Ending Category:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(60, 124)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 13)
        Me.Label5.TabIndex = 243
        Me.Label5.Text = "Beginning Category:"
        '
        'cboCategoryTo
        '
        Me.cboCategoryTo.AssociateLabel = Nothing
        Me.cboCategoryTo.AssociateLabelAutoSize = False
        Me.cboCategoryTo.AssociateLabelHighlightOnFocus = False
        Me.cboCategoryTo.AssociateLabelPadding = 0
        Me.cboCategoryTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.cboCategoryTo.AssociateLabelText = Nothing
        Me.cboCategoryTo.BackColor = System.Drawing.Color.White
        Me.cboCategoryTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboCategoryTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCategoryTo.Editable = True
        Me.cboCategoryTo.FormattingEnabled = True
        Me.cboCategoryTo.GrowOnGotFocus = False
        Me.cboCategoryTo.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cboCategoryTo.HasAssociateLabel = False
        Me.cboCategoryTo.IsMasterFile = False
        Me.cboCategoryTo.Location = New System.Drawing.Point(168, 148)
        Me.cboCategoryTo.Name = "cboCategoryTo"
        Me.cboCategoryTo.Size = New System.Drawing.Size(333, 21)
        Me.cboCategoryTo.TabIndex = 240
        '
        'cboCategoryFrom
        '
        Me.cboCategoryFrom.AssociateLabel = Nothing
        Me.cboCategoryFrom.AssociateLabelAutoSize = False
        Me.cboCategoryFrom.AssociateLabelHighlightOnFocus = False
        Me.cboCategoryFrom.AssociateLabelPadding = 0
        Me.cboCategoryFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.cboCategoryFrom.AssociateLabelText = Nothing
        Me.cboCategoryFrom.BackColor = System.Drawing.Color.White
        Me.cboCategoryFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboCategoryFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCategoryFrom.Editable = True
        Me.cboCategoryFrom.FormattingEnabled = True
        Me.cboCategoryFrom.GrowOnGotFocus = False
        Me.cboCategoryFrom.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cboCategoryFrom.HasAssociateLabel = False
        Me.cboCategoryFrom.IsMasterFile = False
        Me.cboCategoryFrom.Location = New System.Drawing.Point(168, 121)
        Me.cboCategoryFrom.Name = "cboCategoryFrom"
        Me.cboCategoryFrom.Size = New System.Drawing.Size(333, 21)
        Me.cboCategoryFrom.TabIndex = 239
        '
        'lblReptName
        '
        Me.lblReptName.AutoSize = True
        Me.lblReptName.Location = New System.Drawing.Point(97, 22)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(65, 13)
        Me.lblReptName.TabIndex = 242
        Me.lblReptName.Text = "Report Title:"
        '
        'qtxtReportName
        '
        Me.qtxtReportName.AllowNegativeNumbers = False
        Me.qtxtReportName.AssociateLabel = Nothing
        Me.qtxtReportName.AssociateLabelAutoSize = False
        Me.qtxtReportName.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportName.AssociateLabelPadding = 0
        Me.qtxtReportName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtReportName.AssociateLabelText = Nothing
        Me.qtxtReportName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportName.ChangeBackColorOnFocus = True
        Me.qtxtReportName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NormalTextAndSomeSpecialCharacters
        Me.qtxtReportName.Editable = True
        Me.qtxtReportName.EnforceLowerCase = False
        Me.qtxtReportName.EnforceNormalCase = False
        Me.qtxtReportName.EnforceUpperCase = False
        Me.qtxtReportName.HasAssociateLabel = False
        Me.qtxtReportName.Location = New System.Drawing.Point(168, 19)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = 2
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReportName.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtReportName.TabIndex = 236
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(52, 224)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 13)
        Me.Label1.TabIndex = 249
        Me.Label1.Text = "Skip Items less than:$"
        '
        'qtxtSkipLessThan
        '
        Me.qtxtSkipLessThan.AllowNegativeNumbers = False
        Me.qtxtSkipLessThan.AssociateLabel = Nothing
        Me.qtxtSkipLessThan.AssociateLabelAutoSize = False
        Me.qtxtSkipLessThan.AssociateLabelHighlightOnFocus = False
        Me.qtxtSkipLessThan.AssociateLabelPadding = 0
        Me.qtxtSkipLessThan.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSkipLessThan.AssociateLabelText = Nothing
        Me.qtxtSkipLessThan.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSkipLessThan.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSkipLessThan.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSkipLessThan.ChangeBackColorOnFocus = True
        Me.qtxtSkipLessThan.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtSkipLessThan.Editable = True
        Me.qtxtSkipLessThan.EnforceLowerCase = False
        Me.qtxtSkipLessThan.EnforceNormalCase = False
        Me.qtxtSkipLessThan.EnforceUpperCase = False
        Me.qtxtSkipLessThan.HasAssociateLabel = False
        Me.qtxtSkipLessThan.Location = New System.Drawing.Point(168, 221)
        Me.qtxtSkipLessThan.MaxLength = 9
        Me.qtxtSkipLessThan.MoneyPrecision = 2
        Me.qtxtSkipLessThan.Name = "qtxtSkipLessThan"
        Me.qtxtSkipLessThan.Size = New System.Drawing.Size(105, 20)
        Me.qtxtSkipLessThan.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtSkipLessThan.TabIndex = 248
        '
        'ucFAS125
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucFAS125"
        Me.Size = New System.Drawing.Size(560, 282)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpGroupBox As GroupBox
    Friend WithEvents lblDateRange As Label
    Friend WithEvents qdtpPeriodEnd As GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents cmbEndLocation As GUI.Controls.TELTANORComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents cmbBegLocation As GUI.Controls.TELTANORComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents cboCategoryTo As GUI.Controls.TELTANORComboBox
    Friend WithEvents cboCategoryFrom As GUI.Controls.TELTANORComboBox
    Friend WithEvents lblReptName As Label
    Friend WithEvents qtxtReportName As GUI.Controls.TELTANORTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents qtxtSkipLessThan As GUI.Controls.TELTANORTextBox
End Class
