<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFAS090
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
        Me.qdtpDateFrom = New QSSSystem.GUI.Controls.QSSDateTimePicker2()
        Me.lblDateRange = New System.Windows.Forms.Label()
        Me.qdtpDateTo = New QSSSystem.GUI.Controls.QSSDateTimePicker2()
        Me.lblDash = New System.Windows.Forms.Label()
        Me.cmbEndCategory = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbBegCategory = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.qtxtReportName = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.grpGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Controls.Add(Me.qdtpDateFrom)
        Me.grpGroupBox.Controls.Add(Me.lblDateRange)
        Me.grpGroupBox.Controls.Add(Me.qdtpDateTo)
        Me.grpGroupBox.Controls.Add(Me.lblDash)
        Me.grpGroupBox.Controls.Add(Me.cmbEndCategory)
        Me.grpGroupBox.Controls.Add(Me.Label2)
        Me.grpGroupBox.Controls.Add(Me.cmbBegCategory)
        Me.grpGroupBox.Controls.Add(Me.Label1)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Location = New System.Drawing.Point(3, 3)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(595, 160)
        Me.grpGroupBox.TabIndex = 2
        Me.grpGroupBox.TabStop = False
        '
        'qdtpDateFrom
        '
        Me.qdtpDateFrom.AssociateLabel = Nothing
        Me.qdtpDateFrom.AssociateLabelAutoSize = False
        Me.qdtpDateFrom.AssociateLabelHighlightOnFocus = False
        Me.qdtpDateFrom.AssociateLabelPadding = 0
        Me.qdtpDateFrom.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qdtpDateFrom.AssociateLabelText = Nothing
        Me.qdtpDateFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpDateFrom.ChangeBackColorOnFocus = True
        Me.qdtpDateFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdtpDateFrom.DateOnError = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateOnErrorSpecs.QSSDateOnError_Today
        Me.qdtpDateFrom.DateOnScreen = New Date(2014, 12, 19, 0, 0, 0, 0)
        Me.qdtpDateFrom.DateTimeFormat = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateTimeFormat.MMDDYYYY
        Me.qdtpDateFrom.Editable = True
        Me.qdtpDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpDateFrom.HasAssociateLabel = False
        Me.qdtpDateFrom.Location = New System.Drawing.Point(132, 120)
        Me.qdtpDateFrom.Name = "qdtpDateFrom"
        Me.qdtpDateFrom.Size = New System.Drawing.Size(105, 20)
        Me.qdtpDateFrom.Style = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDatePickerStyle.Qdate
        Me.qdtpDateFrom.TabIndex = 3
        Me.qdtpDateFrom.TabStop = False
        Me.qdtpDateFrom.Value = New Date(2014, 12, 19, 0, 0, 0, 0)
        '
        'lblDateRange
        '
        Me.lblDateRange.AutoSize = True
        Me.lblDateRange.Location = New System.Drawing.Point(22, 125)
        Me.lblDateRange.Name = "lblDateRange"
        Me.lblDateRange.Size = New System.Drawing.Size(104, 13)
        Me.lblDateRange.TabIndex = 194
        Me.lblDateRange.Text = "Date Acquired From:"
        Me.lblDateRange.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdtpDateTo
        '
        Me.qdtpDateTo.AssociateLabel = Nothing
        Me.qdtpDateTo.AssociateLabelAutoSize = False
        Me.qdtpDateTo.AssociateLabelHighlightOnFocus = False
        Me.qdtpDateTo.AssociateLabelPadding = 0
        Me.qdtpDateTo.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qdtpDateTo.AssociateLabelText = Nothing
        Me.qdtpDateTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpDateTo.ChangeBackColorOnFocus = True
        Me.qdtpDateTo.CustomFormat = "MM/dd/yyyy"
        Me.qdtpDateTo.DateOnError = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateOnErrorSpecs.QSSDateOnError_Today
        Me.qdtpDateTo.DateOnScreen = New Date(2014, 12, 19, 0, 0, 0, 0)
        Me.qdtpDateTo.DateTimeFormat = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateTimeFormat.MMDDYYYY
        Me.qdtpDateTo.Editable = True
        Me.qdtpDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpDateTo.HasAssociateLabel = False
        Me.qdtpDateTo.Location = New System.Drawing.Point(292, 121)
        Me.qdtpDateTo.Name = "qdtpDateTo"
        Me.qdtpDateTo.Size = New System.Drawing.Size(105, 20)
        Me.qdtpDateTo.Style = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDatePickerStyle.Qdate
        Me.qdtpDateTo.TabIndex = 4
        Me.qdtpDateTo.TabStop = False
        Me.qdtpDateTo.Value = New Date(2014, 12, 19, 0, 0, 0, 0)
        '
        'lblDash
        '
        Me.lblDash.AutoSize = True
        Me.lblDash.Location = New System.Drawing.Point(257, 125)
        Me.lblDash.Name = "lblDash"
        Me.lblDash.Size = New System.Drawing.Size(26, 13)
        Me.lblDash.TabIndex = 195
        Me.lblDash.Text = "To :"
        '
        'cmbEndCategory
        '
        Me.cmbEndCategory.AssociateLabel = Nothing
        Me.cmbEndCategory.AssociateLabelAutoSize = False
        Me.cmbEndCategory.AssociateLabelHighlightOnFocus = False
        Me.cmbEndCategory.AssociateLabelPadding = 0
        Me.cmbEndCategory.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.cmbEndCategory.AssociateLabelText = Nothing
        Me.cmbEndCategory.BackColor = System.Drawing.Color.White
        Me.cmbEndCategory.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cmbEndCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEndCategory.Editable = True
        Me.cmbEndCategory.FormattingEnabled = True
        Me.cmbEndCategory.GrowOnGotFocus = False
        Me.cmbEndCategory.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.NoGrow
        Me.cmbEndCategory.HasAssociateLabel = False
        Me.cmbEndCategory.IsMasterFile = False
        Me.cmbEndCategory.Location = New System.Drawing.Point(132, 85)
        Me.cmbEndCategory.Name = "cmbEndCategory"
        Me.cmbEndCategory.Size = New System.Drawing.Size(333, 21)
        Me.cmbEndCategory.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(39, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 13)
        Me.Label2.TabIndex = 189
        Me.Label2.Text = "Ending category:"
        '
        'cmbBegCategory
        '
        Me.cmbBegCategory.AssociateLabel = Nothing
        Me.cmbBegCategory.AssociateLabelAutoSize = False
        Me.cmbBegCategory.AssociateLabelHighlightOnFocus = False
        Me.cmbBegCategory.AssociateLabelPadding = 0
        Me.cmbBegCategory.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.cmbBegCategory.AssociateLabelText = Nothing
        Me.cmbBegCategory.BackColor = System.Drawing.Color.White
        Me.cmbBegCategory.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cmbBegCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBegCategory.Editable = True
        Me.cmbBegCategory.FormattingEnabled = True
        Me.cmbBegCategory.GrowOnGotFocus = False
        Me.cmbBegCategory.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.NoGrow
        Me.cmbBegCategory.HasAssociateLabel = False
        Me.cmbBegCategory.IsMasterFile = False
        Me.cmbBegCategory.Location = New System.Drawing.Point(132, 58)
        Me.cmbBegCategory.Name = "cmbBegCategory"
        Me.cmbBegCategory.Size = New System.Drawing.Size(333, 21)
        Me.cmbBegCategory.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(25, 61)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 13)
        Me.Label1.TabIndex = 187
        Me.Label1.Text = "Beginning category:"
        '
        'lblReptName
        '
        Me.lblReptName.AutoSize = True
        Me.lblReptName.Location = New System.Drawing.Point(61, 22)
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
        Me.qtxtReportName.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtReportName.AssociateLabelText = Nothing
        Me.qtxtReportName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportName.ChangeBackColorOnFocus = True
        Me.qtxtReportName.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Normal
        Me.qtxtReportName.Editable = True
        Me.qtxtReportName.EnforceLowerCase = False
        Me.qtxtReportName.EnforceNormalCase = False
        Me.qtxtReportName.EnforceUpperCase = False
        Me.qtxtReportName.HasAssociateLabel = False
        Me.qtxtReportName.Location = New System.Drawing.Point(132, 19)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = 2
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(448, 20)
        Me.qtxtReportName.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtReportName.TabIndex = 0
        '
        'ucFAS090
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucFAS090"
        Me.Size = New System.Drawing.Size(609, 173)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents qtxtReportName As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents cmbEndCategory As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbBegCategory As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblDateRange As System.Windows.Forms.Label
    Friend WithEvents qdtpDateTo As QSSSystem.GUI.Controls.QSSDateTimePicker2
    Friend WithEvents lblDash As System.Windows.Forms.Label
    Friend WithEvents qdtpDateFrom As QSSSystem.GUI.Controls.QSSDateTimePicker2
End Class
