<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFAS160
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
        Me.qtxtEndYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qtxtBegYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.cmbEndCategory = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbBegCategory = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.grpGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.grpGroupBox.Controls.Add(Me.cmbEndCategory)
        Me.grpGroupBox.Controls.Add(Me.Label3)
        Me.grpGroupBox.Controls.Add(Me.cmbBegCategory)
        Me.grpGroupBox.Controls.Add(Me.Label4)
        Me.grpGroupBox.Controls.Add(Me.Label2)
        Me.grpGroupBox.Controls.Add(Me.qtxtEndYear)
        Me.grpGroupBox.Controls.Add(Me.Label1)
        Me.grpGroupBox.Controls.Add(Me.qtxtBegYear)
        Me.grpGroupBox.Controls.Add(Me.cmbEndLocation)
        Me.grpGroupBox.Controls.Add(Me.Label6)
        Me.grpGroupBox.Controls.Add(Me.cmbBegLocation)
        Me.grpGroupBox.Controls.Add(Me.Label7)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Location = New System.Drawing.Point(14, 14)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(500, 251)
        Me.grpGroupBox.TabIndex = 2
        Me.grpGroupBox.TabStop = False
        '
        'lblReptName
        '
        Me.lblReptName.AutoSize = True
        Me.lblReptName.Location = New System.Drawing.Point(64, 22)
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
        Me.qtxtReportName.Location = New System.Drawing.Point(135, 19)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = 2
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(333, 20)
        Me.qtxtReportName.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtReportName.StripTabsFromClipboardText = True
        Me.qtxtReportName.TabIndex = 0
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
        Me.cmbEndLocation.Location = New System.Drawing.Point(135, 143)
        Me.cmbEndLocation.Name = "cmbEndLocation"
        Me.cmbEndLocation.Size = New System.Drawing.Size(333, 21)
        Me.cmbEndLocation.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(42, 146)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 13)
        Me.Label6.TabIndex = 240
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
        Me.cmbBegLocation.Location = New System.Drawing.Point(135, 116)
        Me.cmbBegLocation.Name = "cmbBegLocation"
        Me.cmbBegLocation.Size = New System.Drawing.Size(333, 21)
        Me.cmbBegLocation.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(28, 119)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(101, 13)
        Me.Label7.TabIndex = 239
        Me.Label7.Text = "Beginning Location:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(61, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 244
        Me.Label2.Text = "Ending Year:"
        '
        'qtxtEndYear
        '
        Me.qtxtEndYear.AllowNegativeNumbers = False
        Me.qtxtEndYear.AssociateLabel = Nothing
        Me.qtxtEndYear.AssociateLabelAutoSize = False
        Me.qtxtEndYear.AssociateLabelHighlightOnFocus = False
        Me.qtxtEndYear.AssociateLabelPadding = 0
        Me.qtxtEndYear.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtEndYear.AssociateLabelText = Nothing
        Me.qtxtEndYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEndYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEndYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEndYear.ChangeBackColorOnFocus = True
        Me.qtxtEndYear.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Number
        Me.qtxtEndYear.Editable = True
        Me.qtxtEndYear.EnforceLowerCase = False
        Me.qtxtEndYear.EnforceNormalCase = False
        Me.qtxtEndYear.EnforceUpperCase = False
        Me.qtxtEndYear.HasAssociateLabel = False
        Me.qtxtEndYear.Location = New System.Drawing.Point(135, 80)
        Me.qtxtEndYear.MaxLength = 4
        Me.qtxtEndYear.MoneyPrecision = 2
        Me.qtxtEndYear.Name = "qtxtEndYear"
        Me.qtxtEndYear.Size = New System.Drawing.Size(43, 20)
        Me.qtxtEndYear.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtEndYear.StripTabsFromClipboardText = True
        Me.qtxtEndYear.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(47, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 13)
        Me.Label1.TabIndex = 243
        Me.Label1.Text = "Beginning Year:"
        '
        'qtxtBegYear
        '
        Me.qtxtBegYear.AllowNegativeNumbers = False
        Me.qtxtBegYear.AssociateLabel = Nothing
        Me.qtxtBegYear.AssociateLabelAutoSize = False
        Me.qtxtBegYear.AssociateLabelHighlightOnFocus = False
        Me.qtxtBegYear.AssociateLabelPadding = 0
        Me.qtxtBegYear.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBegYear.AssociateLabelText = Nothing
        Me.qtxtBegYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBegYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBegYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBegYear.ChangeBackColorOnFocus = True
        Me.qtxtBegYear.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Number
        Me.qtxtBegYear.Editable = True
        Me.qtxtBegYear.EnforceLowerCase = False
        Me.qtxtBegYear.EnforceNormalCase = False
        Me.qtxtBegYear.EnforceUpperCase = False
        Me.qtxtBegYear.HasAssociateLabel = False
        Me.qtxtBegYear.Location = New System.Drawing.Point(135, 54)
        Me.qtxtBegYear.MaxLength = 4
        Me.qtxtBegYear.MoneyPrecision = 2
        Me.qtxtBegYear.Name = "qtxtBegYear"
        Me.qtxtBegYear.Size = New System.Drawing.Size(43, 20)
        Me.qtxtBegYear.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtBegYear.StripTabsFromClipboardText = True
        Me.qtxtBegYear.TabIndex = 1
        '
        'cmbEndCategory
        '
        Me.cmbEndCategory.AssociateLabel = Nothing
        Me.cmbEndCategory.AssociateLabelAutoSize = False
        Me.cmbEndCategory.AssociateLabelHighlightOnFocus = False
        Me.cmbEndCategory.AssociateLabelPadding = 0
        Me.cmbEndCategory.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.cmbEndCategory.AssociateLabelText = Nothing
        Me.cmbEndCategory.BackColor = System.Drawing.Color.White
        Me.cmbEndCategory.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cmbEndCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEndCategory.Editable = True
        Me.cmbEndCategory.FormattingEnabled = True
        Me.cmbEndCategory.GrowOnGotFocus = False
        Me.cmbEndCategory.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cmbEndCategory.HasAssociateLabel = False
        Me.cmbEndCategory.IsMasterFile = False
        Me.cmbEndCategory.Location = New System.Drawing.Point(135, 208)
        Me.cmbEndCategory.Name = "cmbEndCategory"
        Me.cmbEndCategory.Size = New System.Drawing.Size(333, 21)
        Me.cmbEndCategory.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(42, 211)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 13)
        Me.Label3.TabIndex = 248
        Me.Label3.Text = "Ending category:"
        '
        'cmbBegCategory
        '
        Me.cmbBegCategory.AssociateLabel = Nothing
        Me.cmbBegCategory.AssociateLabelAutoSize = False
        Me.cmbBegCategory.AssociateLabelHighlightOnFocus = False
        Me.cmbBegCategory.AssociateLabelPadding = 0
        Me.cmbBegCategory.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.cmbBegCategory.AssociateLabelText = Nothing
        Me.cmbBegCategory.BackColor = System.Drawing.Color.White
        Me.cmbBegCategory.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cmbBegCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBegCategory.Editable = True
        Me.cmbBegCategory.FormattingEnabled = True
        Me.cmbBegCategory.GrowOnGotFocus = False
        Me.cmbBegCategory.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cmbBegCategory.HasAssociateLabel = False
        Me.cmbBegCategory.IsMasterFile = False
        Me.cmbBegCategory.Location = New System.Drawing.Point(135, 181)
        Me.cmbBegCategory.Name = "cmbBegCategory"
        Me.cmbBegCategory.Size = New System.Drawing.Size(333, 21)
        Me.cmbBegCategory.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(28, 184)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 13)
        Me.Label4.TabIndex = 247
        Me.Label4.Text = "Beginning category:"
        '
        'ucFAS160
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucFAS160"
        Me.Size = New System.Drawing.Size(528, 279)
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
    Friend WithEvents qtxtEndYear As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qtxtBegYear As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents cmbEndCategory As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbBegCategory As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label

End Class
