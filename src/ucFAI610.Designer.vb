<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFAI610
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
        Me.lblUpMode = New System.Windows.Forms.Label()
        Me.qdatToDate = New QSSSystem.GUI.Controls.QSSDateTimePicker()
        Me.qcboUpMode = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qdatFromDate = New QSSSystem.GUI.Controls.QSSDateTimePicker()
        Me.qtxtReportName = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.lblFromDate = New System.Windows.Forms.Label()
        Me.lblSep = New System.Windows.Forms.Label()
        Me.grpGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.lblUpMode)
        Me.grpGroupBox.Controls.Add(Me.qdatToDate)
        Me.grpGroupBox.Controls.Add(Me.qcboUpMode)
        Me.grpGroupBox.Controls.Add(Me.qdatFromDate)
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Controls.Add(Me.lblFromDate)
        Me.grpGroupBox.Controls.Add(Me.lblSep)
        Me.grpGroupBox.Location = New System.Drawing.Point(14, 14)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(517, 142)
        Me.grpGroupBox.TabIndex = 2
        Me.grpGroupBox.TabStop = False
        '
        'lblReptName
        '
        Me.lblReptName.AutoSize = True
        Me.lblReptName.Location = New System.Drawing.Point(83, 38)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(68, 13)
        Me.lblReptName.TabIndex = 62
        Me.lblReptName.Text = "Report Title :"
        '
        'lblUpMode
        '
        Me.lblUpMode.AutoSize = True
        Me.lblUpMode.Location = New System.Drawing.Point(73, 92)
        Me.lblUpMode.Name = "lblUpMode"
        Me.lblUpMode.Size = New System.Drawing.Size(78, 13)
        Me.lblUpMode.TabIndex = 71
        Me.lblUpMode.Text = "Update Mode :"
        '
        'qdatToDate
        '
        Me.qdatToDate.AssociateLabel = Nothing
        Me.qdatToDate.AssociateLabelAutoSize = False
        Me.qdatToDate.AssociateLabelHighlightOnFocus = False
        Me.qdatToDate.AssociateLabelPadding = 0
        Me.qdatToDate.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CaptionLabelLeftTop
        Me.qdatToDate.AssociateLabelText = Nothing
        Me.qdatToDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatToDate.CustomFormat = "MM/dd/yyyy"
        Me.qdatToDate.DateOnError = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateOnErrorSpecs.DateDefault
        Me.qdatToDate.DateTimeFormat = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateTimeFormat.DateTime_DateOnly
        Me.qdatToDate.Editable = True
        Me.qdatToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatToDate.HasAssociateLabel = False
        Me.qdatToDate.Location = New System.Drawing.Point(296, 60)
        Me.qdatToDate.Name = "qdatToDate"
        Me.qdatToDate.ShowCheckBox = True
        Me.qdatToDate.Size = New System.Drawing.Size(107, 20)
        Me.qdatToDate.Style = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDatePickerStyle.DatePickerResetValue
        Me.qdatToDate.TabIndex = 3
        Me.qdatToDate.TabStop = False
        Me.qdatToDate.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'qcboUpMode
        '
        Me.qcboUpMode.AssociateLabel = Nothing
        Me.qcboUpMode.AssociateLabelAutoSize = False
        Me.qcboUpMode.AssociateLabelHighlightOnFocus = False
        Me.qcboUpMode.AssociateLabelPadding = 0
        Me.qcboUpMode.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CaptionLabelLeftTop
        Me.qcboUpMode.AssociateLabelText = Nothing
        Me.qcboUpMode.BackColor = System.Drawing.Color.White
        Me.qcboUpMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboUpMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboUpMode.Editable = True
        Me.qcboUpMode.FormattingEnabled = True
        Me.qcboUpMode.GrowOnGotFocus = False
        Me.qcboUpMode.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.GrowToFitNone
        Me.qcboUpMode.HasAssociateLabel = False
        Me.qcboUpMode.IsMasterFile = False
        Me.qcboUpMode.Items.AddRange(New Object() {"1 - Report only", "2 - Update and report"})
        Me.qcboUpMode.Location = New System.Drawing.Point(167, 88)
        Me.qcboUpMode.Name = "qcboUpMode"
        Me.qcboUpMode.Size = New System.Drawing.Size(147, 21)
        Me.qcboUpMode.TabIndex = 4
        Me.qcboUpMode.Tag = "R"
        '
        'qdatFromDate
        '
        Me.qdatFromDate.AssociateLabel = Nothing
        Me.qdatFromDate.AssociateLabelAutoSize = False
        Me.qdatFromDate.AssociateLabelHighlightOnFocus = False
        Me.qdatFromDate.AssociateLabelPadding = 0
        Me.qdatFromDate.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CaptionLabelLeftTop
        Me.qdatFromDate.AssociateLabelText = Nothing
        Me.qdatFromDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatFromDate.CustomFormat = "MM/dd/yyyy"
        Me.qdatFromDate.DateOnError = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateOnErrorSpecs.DateDefault
        Me.qdatFromDate.DateTimeFormat = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateTimeFormat.DateTime_DateOnly
        Me.qdatFromDate.Editable = True
        Me.qdatFromDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatFromDate.HasAssociateLabel = False
        Me.qdatFromDate.Location = New System.Drawing.Point(167, 60)
        Me.qdatFromDate.Name = "qdatFromDate"
        Me.qdatFromDate.ShowCheckBox = True
        Me.qdatFromDate.Size = New System.Drawing.Size(107, 20)
        Me.qdatFromDate.Style = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDatePickerStyle.DatePickerResetValue
        Me.qdatFromDate.TabIndex = 2
        Me.qdatFromDate.TabStop = False
        Me.qdatFromDate.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'qtxtReportName
        '
        Me.qtxtReportName.AllowNegativeNumbers = False
        Me.qtxtReportName.AssociateLabel = Nothing
        Me.qtxtReportName.AssociateLabelAutoSize = False
        Me.qtxtReportName.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportName.AssociateLabelPadding = 0
        Me.qtxtReportName.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CaptionLabelLeftTop
        Me.qtxtReportName.AssociateLabelText = Nothing
        Me.qtxtReportName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportName.ChangeBackColorOnFocus = True
        Me.qtxtReportName.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Text_All
        Me.qtxtReportName.Editable = True
        Me.qtxtReportName.EnforceLowerCase = False
        Me.qtxtReportName.EnforceNormalCase = False
        Me.qtxtReportName.EnforceUpperCase = False
        Me.qtxtReportName.HasAssociateLabel = False
        Me.qtxtReportName.Location = New System.Drawing.Point(167, 34)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = 2
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReportName.TabIndex = 1
        '
        'lblFromDate
        '
        Me.lblFromDate.Location = New System.Drawing.Point(62, 60)
        Me.lblFromDate.Name = "lblFromDate"
        Me.lblFromDate.Size = New System.Drawing.Size(89, 20)
        Me.lblFromDate.TabIndex = 74
        Me.lblFromDate.Text = "Date Range :"
        Me.lblFromDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSep
        '
        Me.lblSep.Location = New System.Drawing.Point(280, 60)
        Me.lblSep.Name = "lblSep"
        Me.lblSep.Size = New System.Drawing.Size(19, 20)
        Me.lblSep.TabIndex = 75
        Me.lblSep.Text = " - "
        Me.lblSep.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ucFAI610
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucFAI610"
        Me.Size = New System.Drawing.Size(545, 170)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents qtxtReportName As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qcboUpMode As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents lblUpMode As System.Windows.Forms.Label
    Friend WithEvents qdatFromDate As QSSSystem.GUI.Controls.QSSDateTimePicker
    Friend WithEvents qdatToDate As QSSSystem.GUI.Controls.QSSDateTimePicker
    Friend WithEvents lblFromDate As System.Windows.Forms.Label
    Friend WithEvents lblSep As System.Windows.Forms.Label

End Class
