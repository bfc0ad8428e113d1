<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFAI410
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
		Me.qcboDispCode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
		Me.qcboUpMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
		Me.lblDispo = New System.Windows.Forms.Label()
		Me.lblUpMode = New System.Windows.Forms.Label()
		Me.qcboInvSet = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
		Me.lblInvSet = New System.Windows.Forms.Label()
		Me.lblReptName = New System.Windows.Forms.Label()
		Me.qtxtReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
		Me.grpGroupBox.SuspendLayout()
		Me.SuspendLayout()
		'
		'grpGroupBox
		'
		Me.grpGroupBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
						Or System.Windows.Forms.AnchorStyles.Left) _
						Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.grpGroupBox.Controls.Add(Me.qcboDispCode)
		Me.grpGroupBox.Controls.Add(Me.qcboUpMode)
		Me.grpGroupBox.Controls.Add(Me.lblDispo)
		Me.grpGroupBox.Controls.Add(Me.lblUpMode)
		Me.grpGroupBox.Controls.Add(Me.qcboInvSet)
		Me.grpGroupBox.Controls.Add(Me.lblInvSet)
		Me.grpGroupBox.Controls.Add(Me.lblReptName)
		Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
		Me.grpGroupBox.Location = New System.Drawing.Point(14, 14)
		Me.grpGroupBox.Name = "grpGroupBox"
		Me.grpGroupBox.Size = New System.Drawing.Size(622, 147)
		Me.grpGroupBox.TabIndex = 2
		Me.grpGroupBox.TabStop = False
		'
		'qcboDispCode
		'
		Me.qcboDispCode.AssociateLabel = Nothing
		Me.qcboDispCode.AssociateLabelAutoSize = False
		Me.qcboDispCode.AssociateLabelHighlightOnFocus = False
		Me.qcboDispCode.AssociateLabelPadding = 0
		Me.qcboDispCode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qcboDispCode.AssociateLabelText = CType(Nothing, String)
		Me.qcboDispCode.BackColor = System.Drawing.Color.White
		Me.qcboDispCode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
		Me.qcboDispCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.qcboDispCode.Editable = True
		Me.qcboDispCode.FormattingEnabled = True
		Me.qcboDispCode.GrowOnGotFocus = False
		Me.qcboDispCode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
		Me.qcboDispCode.HasAssociateLabel = False
		Me.qcboDispCode.IsMasterFile = False
		Me.qcboDispCode.Items.AddRange(New Object() {"1 - Report only", "2 - Update and report"})
		Me.qcboDispCode.Location = New System.Drawing.Point(202, 74)
		Me.qcboDispCode.Name = "qcboDispCode"
		Me.qcboDispCode.Size = New System.Drawing.Size(255, 21)
		Me.qcboDispCode.TabIndex = 3
		Me.qcboDispCode.Tag = "R"
		'
		'qcboUpMode
		'
		Me.qcboUpMode.AssociateLabel = Nothing
		Me.qcboUpMode.AssociateLabelAutoSize = False
		Me.qcboUpMode.AssociateLabelHighlightOnFocus = False
		Me.qcboUpMode.AssociateLabelPadding = 0
		Me.qcboUpMode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qcboUpMode.AssociateLabelText = CType(Nothing, String)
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
		Me.qcboUpMode.Location = New System.Drawing.Point(202, 101)
		Me.qcboUpMode.Name = "qcboUpMode"
		Me.qcboUpMode.Size = New System.Drawing.Size(147, 21)
		Me.qcboUpMode.TabIndex = 4
		Me.qcboUpMode.Tag = "R"
		'
		'lblDispo
		'
		Me.lblDispo.AutoSize = True
		Me.lblDispo.Location = New System.Drawing.Point(94, 78)
		Me.lblDispo.Name = "lblDispo"
		Me.lblDispo.Size = New System.Drawing.Size(92, 13)
		Me.lblDispo.TabIndex = 71
		Me.lblDispo.Text = "Disposition Code :"
		'
		'lblUpMode
		'
		Me.lblUpMode.AutoSize = True
		Me.lblUpMode.Location = New System.Drawing.Point(108, 105)
		Me.lblUpMode.Name = "lblUpMode"
		Me.lblUpMode.Size = New System.Drawing.Size(78, 13)
		Me.lblUpMode.TabIndex = 71
		Me.lblUpMode.Text = "Update Mode :"
		'
		'qcboInvSet
		'
		Me.qcboInvSet.AssociateLabel = Nothing
		Me.qcboInvSet.AssociateLabelAutoSize = False
		Me.qcboInvSet.AssociateLabelHighlightOnFocus = False
		Me.qcboInvSet.AssociateLabelPadding = 0
		Me.qcboInvSet.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qcboInvSet.AssociateLabelText = CType(Nothing, String)
		Me.qcboInvSet.BackColor = System.Drawing.Color.White
		Me.qcboInvSet.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
		Me.qcboInvSet.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.qcboInvSet.Editable = True
		Me.qcboInvSet.FormattingEnabled = True
		Me.qcboInvSet.GrowOnGotFocus = False
		Me.qcboInvSet.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
		Me.qcboInvSet.HasAssociateLabel = False
		Me.qcboInvSet.IsMasterFile = False
		Me.qcboInvSet.Location = New System.Drawing.Point(202, 47)
		Me.qcboInvSet.Name = "qcboInvSet"
		Me.qcboInvSet.Size = New System.Drawing.Size(257, 21)
		Me.qcboInvSet.Sorted = True
		Me.qcboInvSet.TabIndex = 2
		'
		'lblInvSet
		'
		Me.lblInvSet.AutoSize = True
		Me.lblInvSet.Location = New System.Drawing.Point(110, 51)
		Me.lblInvSet.Name = "lblInvSet"
		Me.lblInvSet.Size = New System.Drawing.Size(76, 13)
		Me.lblInvSet.TabIndex = 66
		Me.lblInvSet.Text = "Inventory Set :"
		'
		'lblReptName
		'
		Me.lblReptName.AutoSize = True
		Me.lblReptName.Location = New System.Drawing.Point(118, 25)
		Me.lblReptName.Name = "lblReptName"
		Me.lblReptName.Size = New System.Drawing.Size(68, 13)
		Me.lblReptName.TabIndex = 62
		Me.lblReptName.Text = "Report Title :"
		'
		'qtxtReportName
		'
		Me.qtxtReportName.AllowNegativeNumbers = False
		Me.qtxtReportName.AssociateLabel = Nothing
		Me.qtxtReportName.AssociateLabelAutoSize = False
		Me.qtxtReportName.AssociateLabelHighlightOnFocus = False
		Me.qtxtReportName.AssociateLabelPadding = 0
		Me.qtxtReportName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtReportName.AssociateLabelText = CType(Nothing, String)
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
		Me.qtxtReportName.Location = New System.Drawing.Point(202, 21)
		Me.qtxtReportName.MaxLength = 30
		Me.qtxtReportName.MoneyPrecision = 2
		Me.qtxtReportName.Name = "qtxtReportName"
		Me.qtxtReportName.Size = New System.Drawing.Size(288, 20)
		Me.qtxtReportName.TabIndex = 1
		'
		'ucFAI410
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Controls.Add(Me.grpGroupBox)
		Me.Name = "ucFAI410"
		Me.Size = New System.Drawing.Size(650, 175)
		Me.grpGroupBox.ResumeLayout(False)
		Me.grpGroupBox.PerformLayout()
		Me.ResumeLayout(False)

	End Sub

	Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
	Friend WithEvents lblReptName As System.Windows.Forms.Label
	Friend WithEvents qtxtReportName As TELTANORSystem.GUI.Controls.TELTANORTextBox
	Friend WithEvents qcboInvSet As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblInvSet As System.Windows.Forms.Label
	Friend WithEvents qcboUpMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
	Friend WithEvents lblUpMode As System.Windows.Forms.Label
	Friend WithEvents qcboDispCode As TELTANORSystem.GUI.Controls.TELTANORComboBox
	Friend WithEvents lblDispo As System.Windows.Forms.Label

End Class
