<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucFAS110
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.grpGroupBox = New System.Windows.Forms.GroupBox()
        Me.lblDateRange = New System.Windows.Forms.Label()
        Me.qdtpDateFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qdtpDateTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblDash = New System.Windows.Forms.Label()
        Me.cmbEndLocation = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbBegLocation = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.qtxtEndProject = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qtxtBegProject = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.qtxtReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.grpGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.grpGroupBox.Controls.Add(Me.lblDateRange)
        Me.grpGroupBox.Controls.Add(Me.qdtpDateFrom)
        Me.grpGroupBox.Controls.Add(Me.qdtpDateTo)
        Me.grpGroupBox.Controls.Add(Me.lblDash)
        Me.grpGroupBox.Controls.Add(Me.cmbEndLocation)
        Me.grpGroupBox.Controls.Add(Me.Label3)
        Me.grpGroupBox.Controls.Add(Me.cmbBegLocation)
        Me.grpGroupBox.Controls.Add(Me.Label4)
        Me.grpGroupBox.Controls.Add(Me.Label2)
        Me.grpGroupBox.Controls.Add(Me.qtxtEndProject)
        Me.grpGroupBox.Controls.Add(Me.Label1)
        Me.grpGroupBox.Controls.Add(Me.qtxtBegProject)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Location = New System.Drawing.Point(14, 14)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(492, 225)
        Me.grpGroupBox.TabIndex = 2
        Me.grpGroupBox.TabStop = False
        '
        'lblDateRange
        '
        Me.lblDateRange.AutoSize = True
        Me.lblDateRange.Location = New System.Drawing.Point(10, 191)
        Me.lblDateRange.Name = "lblDateRange"
        Me.lblDateRange.Size = New System.Drawing.Size(104, 13)
        Me.lblDateRange.TabIndex = 198
        Me.lblDateRange.Text = "Date Acquired From:"
        Me.lblDateRange.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdtpDateFrom
        '
        Me.qdtpDateFrom.AssociateLabel = Nothing
        Me.qdtpDateFrom.AssociateLabelAutoSize = False
        Me.qdtpDateFrom.AssociateLabelHighlightOnFocus = False
        Me.qdtpDateFrom.AssociateLabelPadding = 0
        Me.qdtpDateFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdtpDateFrom.AssociateLabelText = Nothing
        Me.qdtpDateFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpDateFrom.ChangeBackColorOnFocus = True
        Me.qdtpDateFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdtpDateFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.UseCurrentDate
        Me.qdtpDateFrom.DateOnScreen = New Date(2014, 12, 19, 0, 0, 0, 0)
        Me.qdtpDateFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDYYYY
        Me.qdtpDateFrom.Editable = True
        Me.qdtpDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpDateFrom.HasAssociateLabel = False
        Me.qdtpDateFrom.Location = New System.Drawing.Point(120, 186)
        Me.qdtpDateFrom.Name = "qdtpDateFrom"
        Me.qdtpDateFrom.Size = New System.Drawing.Size(105, 20)
        Me.qdtpDateFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.ComboStyle
        Me.qdtpDateFrom.TabIndex = 196
        Me.qdtpDateFrom.TabStop = False
        Me.qdtpDateFrom.Value = New Date(2014, 12, 19, 0, 0, 0, 0)
        '
        'qdtpDateTo
        '
        Me.qdtpDateTo.AssociateLabel = Nothing
        Me.qdtpDateTo.AssociateLabelAutoSize = False
        Me.qdtpDateTo.AssociateLabelHighlightOnFocus = False
        Me.qdtpDateTo.AssociateLabelPadding = 0
        Me.qdtpDateTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdtpDateTo.AssociateLabelText = Nothing
        Me.qdtpDateTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpDateTo.ChangeBackColorOnFocus = True
        Me.qdtpDateTo.CustomFormat = "MM/dd/yyyy"
        Me.qdtpDateTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.UseCurrentDate
        Me.qdtpDateTo.DateOnScreen = New Date(2014, 12, 19, 0, 0, 0, 0)
        Me.qdtpDateTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDYYYY
        Me.qdtpDateTo.Editable = True
        Me.qdtpDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpDateTo.HasAssociateLabel = False
        Me.qdtpDateTo.Location = New System.Drawing.Point(280, 187)
        Me.qdtpDateTo.Name = "qdtpDateTo"
        Me.qdtpDateTo.Size = New System.Drawing.Size(105, 20)
        Me.qdtpDateTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.ComboStyle
        Me.qdtpDateTo.TabIndex = 197
        Me.qdtpDateTo.TabStop = False
        Me.qdtpDateTo.Value = New Date(2014, 12, 19, 0, 0, 0, 0)
        '
        'lblDash
        '
        Me.lblDash.AutoSize = True
        Me.lblDash.Location = New System.Drawing.Point(245, 191)
        Me.lblDash.Name = "lblDash"
        Me.lblDash.Size = New System.Drawing.Size(26, 13)
        Me.lblDash.TabIndex = 199
        Me.lblDash.Text = "To :"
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
        Me.cmbEndLocation.Location = New System.Drawing.Point(120, 147)
        Me.cmbEndLocation.Name = "cmbEndLocation"
        Me.cmbEndLocation.Size = New System.Drawing.Size(333, 21)
        Me.cmbEndLocation.TabIndex = 191
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(27, 150)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 13)
        Me.Label3.TabIndex = 193
        Me.Label3.Text = "Ending Location:"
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
        Me.cmbBegLocation.Location = New System.Drawing.Point(120, 120)
        Me.cmbBegLocation.Name = "cmbBegLocation"
        Me.cmbBegLocation.Size = New System.Drawing.Size(333, 21)
        Me.cmbBegLocation.TabIndex = 190
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 123)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 13)
        Me.Label4.TabIndex = 192
        Me.Label4.Text = "Beginning Location:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(35, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 13)
        Me.Label2.TabIndex = 66
        Me.Label2.Text = "Ending Project:"
        '
        'qtxtEndProject
        '
        Me.qtxtEndProject.AllowNegativeNumbers = False
        Me.qtxtEndProject.AssociateLabel = Nothing
        Me.qtxtEndProject.AssociateLabelAutoSize = False
        Me.qtxtEndProject.AssociateLabelHighlightOnFocus = False
        Me.qtxtEndProject.AssociateLabelPadding = 0
        Me.qtxtEndProject.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtEndProject.AssociateLabelText = Nothing
        Me.qtxtEndProject.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEndProject.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEndProject.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEndProject.ChangeBackColorOnFocus = True
        Me.qtxtEndProject.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtEndProject.Editable = True
        Me.qtxtEndProject.EnforceLowerCase = False
        Me.qtxtEndProject.EnforceNormalCase = False
        Me.qtxtEndProject.EnforceUpperCase = False
        Me.qtxtEndProject.HasAssociateLabel = False
        Me.qtxtEndProject.Location = New System.Drawing.Point(120, 80)
        Me.qtxtEndProject.MaxLength = 8
        Me.qtxtEndProject.MoneyPrecision = 2
        Me.qtxtEndProject.Name = "qtxtEndProject"
        Me.qtxtEndProject.Size = New System.Drawing.Size(87, 20)
        Me.qtxtEndProject.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtEndProject.TabIndex = 65
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(21, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 13)
        Me.Label1.TabIndex = 64
        Me.Label1.Text = "Beginning Project:"
        '
        'qtxtBegProject
        '
        Me.qtxtBegProject.AllowNegativeNumbers = False
        Me.qtxtBegProject.AssociateLabel = Nothing
        Me.qtxtBegProject.AssociateLabelAutoSize = False
        Me.qtxtBegProject.AssociateLabelHighlightOnFocus = False
        Me.qtxtBegProject.AssociateLabelPadding = 0
        Me.qtxtBegProject.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBegProject.AssociateLabelText = Nothing
        Me.qtxtBegProject.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBegProject.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBegProject.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBegProject.ChangeBackColorOnFocus = True
        Me.qtxtBegProject.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtBegProject.Editable = True
        Me.qtxtBegProject.EnforceLowerCase = False
        Me.qtxtBegProject.EnforceNormalCase = False
        Me.qtxtBegProject.EnforceUpperCase = False
        Me.qtxtBegProject.HasAssociateLabel = False
        Me.qtxtBegProject.Location = New System.Drawing.Point(120, 54)
        Me.qtxtBegProject.MaxLength = 8
        Me.qtxtBegProject.MoneyPrecision = 2
        Me.qtxtBegProject.Name = "qtxtBegProject"
        Me.qtxtBegProject.Size = New System.Drawing.Size(87, 20)
        Me.qtxtBegProject.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtBegProject.TabIndex = 63
        '
        'lblReptName
        '
        Me.lblReptName.AutoSize = True
        Me.lblReptName.Location = New System.Drawing.Point(49, 22)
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
        Me.qtxtReportName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtReportName.AssociateLabelText = Nothing
        Me.qtxtReportName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportName.ChangeBackColorOnFocus = True
        Me.qtxtReportName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtReportName.Editable = True
        Me.qtxtReportName.EnforceLowerCase = False
        Me.qtxtReportName.EnforceNormalCase = False
        Me.qtxtReportName.EnforceUpperCase = False
        Me.qtxtReportName.HasAssociateLabel = False
        Me.qtxtReportName.Location = New System.Drawing.Point(120, 19)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = 2
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReportName.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtReportName.TabIndex = 1
        '
        'ucFAS110
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucFAS110"
        Me.Size = New System.Drawing.Size(521, 253)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents qtxtReportName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qtxtBegProject As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents qtxtEndProject As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents cmbEndLocation As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbBegLocation As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblDateRange As System.Windows.Forms.Label
    Friend WithEvents qdtpDateFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdtpDateTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblDash As System.Windows.Forms.Label
End Class
