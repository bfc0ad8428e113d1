<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFAS131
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
        Me.cmbEndLocation = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmbBegLocation = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.qtxtEndBuilding = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qtxtBegBuilding = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.grpGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpGroupBox.Controls.Add(Me.cmbEndLocation)
        Me.grpGroupBox.Controls.Add(Me.Label6)
        Me.grpGroupBox.Controls.Add(Me.cmbBegLocation)
        Me.grpGroupBox.Controls.Add(Me.Label7)
        Me.grpGroupBox.Controls.Add(Me.Label2)
        Me.grpGroupBox.Controls.Add(Me.qtxtEndBuilding)
        Me.grpGroupBox.Controls.Add(Me.Label1)
        Me.grpGroupBox.Controls.Add(Me.qtxtBegBuilding)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Location = New System.Drawing.Point(14, 14)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(575, 186)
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
        Me.qtxtReportName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtReportName.AssociateLabelText = Nothing
        Me.qtxtReportName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportName.ChangeBackColorOnFocus = True
        Me.qtxtReportName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllChars
        Me.qtxtReportName.Editable = True
        Me.qtxtReportName.EnforceLowerCase = False
        Me.qtxtReportName.EnforceNormalCase = False
        Me.qtxtReportName.EnforceUpperCase = False
        Me.qtxtReportName.HasAssociateLabel = False
        Me.qtxtReportName.Location = New System.Drawing.Point(202, 21)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = CType(2, Short)
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReportName.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtReportName.TabIndex = 0
        '
        'cmbEndLocation
        '
        Me.cmbEndLocation.AssociateLabel = Nothing
        Me.cmbEndLocation.AssociateLabelAutoSize = False
        Me.cmbEndLocation.AssociateLabelHighlightOnFocus = False
        Me.cmbEndLocation.AssociateLabelPadding = 0
        Me.cmbEndLocation.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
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
        Me.cmbEndLocation.Location = New System.Drawing.Point(202, 85)
        Me.cmbEndLocation.Name = "cmbEndLocation"
        Me.cmbEndLocation.Size = New System.Drawing.Size(333, 21)
        Me.cmbEndLocation.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(109, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 13)
        Me.Label6.TabIndex = 226
        Me.Label6.Text = "Ending Location:"
        '
        'cmbBegLocation
        '
        Me.cmbBegLocation.AssociateLabel = Nothing
        Me.cmbBegLocation.AssociateLabelAutoSize = False
        Me.cmbBegLocation.AssociateLabelHighlightOnFocus = False
        Me.cmbBegLocation.AssociateLabelPadding = 0
        Me.cmbBegLocation.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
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
        Me.cmbBegLocation.Location = New System.Drawing.Point(202, 58)
        Me.cmbBegLocation.Name = "cmbBegLocation"
        Me.cmbBegLocation.Size = New System.Drawing.Size(333, 21)
        Me.cmbBegLocation.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(95, 61)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(101, 13)
        Me.Label7.TabIndex = 225
        Me.Label7.Text = "Beginning Location:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(113, 150)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 13)
        Me.Label2.TabIndex = 222
        Me.Label2.Text = "Ending Building:"
        '
        'qtxtEndBuilding
        '
        Me.qtxtEndBuilding.AllowNegativeNumbers = False
        Me.qtxtEndBuilding.AssociateLabel = Nothing
        Me.qtxtEndBuilding.AssociateLabelAutoSize = False
        Me.qtxtEndBuilding.AssociateLabelHighlightOnFocus = False
        Me.qtxtEndBuilding.AssociateLabelPadding = 0
        Me.qtxtEndBuilding.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtEndBuilding.AssociateLabelText = Nothing
        Me.qtxtEndBuilding.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEndBuilding.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEndBuilding.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEndBuilding.ChangeBackColorOnFocus = True
        Me.qtxtEndBuilding.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllChars
        Me.qtxtEndBuilding.Editable = True
        Me.qtxtEndBuilding.EnforceLowerCase = False
        Me.qtxtEndBuilding.EnforceNormalCase = False
        Me.qtxtEndBuilding.EnforceUpperCase = False
        Me.qtxtEndBuilding.HasAssociateLabel = False
        Me.qtxtEndBuilding.Location = New System.Drawing.Point(202, 147)
        Me.qtxtEndBuilding.MaxLength = 8
        Me.qtxtEndBuilding.MoneyPrecision = CType(2, Short)
        Me.qtxtEndBuilding.Name = "qtxtEndBuilding"
        Me.qtxtEndBuilding.Size = New System.Drawing.Size(80, 20)
        Me.qtxtEndBuilding.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtEndBuilding.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(99, 124)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 13)
        Me.Label1.TabIndex = 220
        Me.Label1.Text = "Beginning Building:"
        '
        'qtxtBegBuilding
        '
        Me.qtxtBegBuilding.AllowNegativeNumbers = False
        Me.qtxtBegBuilding.AssociateLabel = Nothing
        Me.qtxtBegBuilding.AssociateLabelAutoSize = False
        Me.qtxtBegBuilding.AssociateLabelHighlightOnFocus = False
        Me.qtxtBegBuilding.AssociateLabelPadding = 0
        Me.qtxtBegBuilding.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtBegBuilding.AssociateLabelText = Nothing
        Me.qtxtBegBuilding.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBegBuilding.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBegBuilding.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBegBuilding.ChangeBackColorOnFocus = True
        Me.qtxtBegBuilding.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllChars
        Me.qtxtBegBuilding.Editable = True
        Me.qtxtBegBuilding.EnforceLowerCase = False
        Me.qtxtBegBuilding.EnforceNormalCase = False
        Me.qtxtBegBuilding.EnforceUpperCase = False
        Me.qtxtBegBuilding.HasAssociateLabel = False
        Me.qtxtBegBuilding.Location = New System.Drawing.Point(202, 121)
        Me.qtxtBegBuilding.MaxLength = 8
        Me.qtxtBegBuilding.MoneyPrecision = CType(2, Short)
        Me.qtxtBegBuilding.Name = "qtxtBegBuilding"
        Me.qtxtBegBuilding.Size = New System.Drawing.Size(80, 20)
        Me.qtxtBegBuilding.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtBegBuilding.TabIndex = 3
        '
        'ucFAS131
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucFAS131"
        Me.Size = New System.Drawing.Size(603, 214)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents qtxtReportName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents cmbEndLocation As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbBegLocation As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents qtxtEndBuilding As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qtxtBegBuilding As TELTANORSystem.GUI.Controls.TELTANORTextBox
End Class
