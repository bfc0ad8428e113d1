<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFAI310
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
        Me.qcboInvSet = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboUpMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblUpMode = New System.Windows.Forms.Label()
        Me.lblInvSet = New System.Windows.Forms.Label()
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.qtxtReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.grpGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpGroupBox.Controls.Add(Me.qcboInvSet)
        Me.grpGroupBox.Controls.Add(Me.qcboUpMode)
        Me.grpGroupBox.Controls.Add(Me.lblUpMode)
        Me.grpGroupBox.Controls.Add(Me.lblInvSet)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Location = New System.Drawing.Point(14, 14)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(582, 117)
        Me.grpGroupBox.TabIndex = 2
        Me.grpGroupBox.TabStop = False
        '
        'qcboInvSet
        '
        Me.qcboInvSet.AssociateLabel = Nothing
        Me.qcboInvSet.AssociateLabelAutoSize = False
        Me.qcboInvSet.AssociateLabelHighlightOnFocus = False
        Me.qcboInvSet.AssociateLabelPadding = 0
        Me.qcboInvSet.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboInvSet.AssociateLabelText = Nothing
        Me.qcboInvSet.BackColor = System.Drawing.Color.White
        Me.qcboInvSet.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboInvSet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboInvSet.Editable = True
        Me.qcboInvSet.FormattingEnabled = True
        Me.qcboInvSet.GrowOnGotFocus = False
        Me.qcboInvSet.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboInvSet.HasAssociateLabel = False
        Me.qcboInvSet.IsMasterFile = False
        Me.qcboInvSet.Location = New System.Drawing.Point(180, 53)
        Me.qcboInvSet.Name = "qcboInvSet"
        Me.qcboInvSet.Size = New System.Drawing.Size(257, 21)
        Me.qcboInvSet.Sorted = True
        Me.qcboInvSet.TabIndex = 2
        Me.qcboInvSet.Tag = "R"
        '
        'qcboUpMode
        '
        Me.qcboUpMode.AssociateLabel = Nothing
        Me.qcboUpMode.AssociateLabelAutoSize = False
        Me.qcboUpMode.AssociateLabelHighlightOnFocus = False
        Me.qcboUpMode.AssociateLabelPadding = 0
        Me.qcboUpMode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboUpMode.AssociateLabelText = Nothing
        Me.qcboUpMode.BackColor = System.Drawing.Color.White
        Me.qcboUpMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboUpMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboUpMode.Editable = True
        Me.qcboUpMode.FormattingEnabled = True
        Me.qcboUpMode.GrowOnGotFocus = False
        Me.qcboUpMode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboUpMode.HasAssociateLabel = False
        Me.qcboUpMode.IsMasterFile = False
        Me.qcboUpMode.Items.AddRange(New Object() {"1 - Report only", "2 - Update and report"})
        Me.qcboUpMode.Location = New System.Drawing.Point(180, 81)
        Me.qcboUpMode.Name = "qcboUpMode"
        Me.qcboUpMode.Size = New System.Drawing.Size(147, 21)
        Me.qcboUpMode.TabIndex = 3
        Me.qcboUpMode.Tag = "R"
        '
        'lblUpMode
        '
        Me.lblUpMode.AutoSize = True
        Me.lblUpMode.Location = New System.Drawing.Point(96, 84)
        Me.lblUpMode.Name = "lblUpMode"
        Me.lblUpMode.Size = New System.Drawing.Size(78, 13)
        Me.lblUpMode.TabIndex = 64
        Me.lblUpMode.Text = "Update Mode :"
        '
        'lblInvSet
        '
        Me.lblInvSet.AutoSize = True
        Me.lblInvSet.Location = New System.Drawing.Point(98, 56)
        Me.lblInvSet.Name = "lblInvSet"
        Me.lblInvSet.Size = New System.Drawing.Size(76, 13)
        Me.lblInvSet.TabIndex = 63
        Me.lblInvSet.Text = "Inventory Set :"
        '
        'lblReptName
        '
        Me.lblReptName.AutoSize = True
        Me.lblReptName.Location = New System.Drawing.Point(98, 29)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(76, 13)
        Me.lblReptName.TabIndex = 62
        Me.lblReptName.Text = "Report Name :"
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
        Me.qtxtReportName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtReportName.Editable = True
        Me.qtxtReportName.EnforceLowerCase = False
        Me.qtxtReportName.EnforceNormalCase = False
        Me.qtxtReportName.EnforceUpperCase = False
        Me.qtxtReportName.HasAssociateLabel = False
        Me.qtxtReportName.Location = New System.Drawing.Point(180, 26)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = 2
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReportName.TabIndex = 1
        '
        'ucFAI310
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucFAI310"
        Me.Size = New System.Drawing.Size(610, 145)
        Me.grpGroupBox.ResumeLayout(false)
        Me.grpGroupBox.PerformLayout
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents qtxtReportName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblInvSet As System.Windows.Forms.Label
    Friend WithEvents qcboUpMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblUpMode As System.Windows.Forms.Label
    Friend WithEvents qcboInvSet As TELTANORSystem.GUI.Controls.TELTANORComboBox
End Class
