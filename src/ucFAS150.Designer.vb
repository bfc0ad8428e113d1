<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFAS150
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
        Me.grpGroupBox = New System.Windows.Forms.GroupBox
        Me.cmbEndCategory = New QSSSystem.GUI.Controls.QSSComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbBegCategory = New QSSSystem.GUI.Controls.QSSComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.qtxtReplacementYear = New QSSSystem.GUI.Controls.QSSTextBox
        Me.cmbEndLocation = New QSSSystem.GUI.Controls.QSSComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbBegLocation = New QSSSystem.GUI.Controls.QSSComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblReptName = New System.Windows.Forms.Label
        Me.qtxtReportName = New QSSSystem.GUI.Controls.QSSTextBox
        Me.qcmbSort = New QSSSystem.GUI.Controls.QSSComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.grpGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grpGroupBox.Controls.Add(Me.qcmbSort)
        Me.grpGroupBox.Controls.Add(Me.Label2)
        Me.grpGroupBox.Controls.Add(Me.cmbEndCategory)
        Me.grpGroupBox.Controls.Add(Me.Label3)
        Me.grpGroupBox.Controls.Add(Me.cmbBegCategory)
        Me.grpGroupBox.Controls.Add(Me.Label4)
        Me.grpGroupBox.Controls.Add(Me.Label1)
        Me.grpGroupBox.Controls.Add(Me.qtxtReplacementYear)
        Me.grpGroupBox.Controls.Add(Me.cmbEndLocation)
        Me.grpGroupBox.Controls.Add(Me.Label6)
        Me.grpGroupBox.Controls.Add(Me.cmbBegLocation)
        Me.grpGroupBox.Controls.Add(Me.Label7)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Location = New System.Drawing.Point(14, 14)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(584, 260)
        Me.grpGroupBox.TabIndex = 2
        Me.grpGroupBox.TabStop = False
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
        Me.cmbEndCategory.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.NoGrowToFit
        Me.cmbEndCategory.HasAssociateLabel = False
        Me.cmbEndCategory.IsMasterFile = False
        Me.cmbEndCategory.Location = New System.Drawing.Point(164, 223)
        Me.cmbEndCategory.Name = "cmbEndCategory"
        Me.cmbEndCategory.Size = New System.Drawing.Size(333, 21)
        Me.cmbEndCategory.TabIndex = 254
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(71, 226)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 13)
        Me.Label3.TabIndex = 260
        Me.Label3.Text = "Ending category:"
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
        Me.cmbBegCategory.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.NoGrowToFit
        Me.cmbBegCategory.HasAssociateLabel = False
        Me.cmbBegCategory.IsMasterFile = False
        Me.cmbBegCategory.Location = New System.Drawing.Point(164, 196)
        Me.cmbBegCategory.Name = "cmbBegCategory"
        Me.cmbBegCategory.Size = New System.Drawing.Size(333, 21)
        Me.cmbBegCategory.TabIndex = 253
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(57, 199)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 13)
        Me.Label4.TabIndex = 259
        Me.Label4.Text = "Beginning category:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(60, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 13)
        Me.Label1.TabIndex = 258
        Me.Label1.Text = "Replacement Year:"
        '
        'qtxtReplacementYear
        '
        Me.qtxtReplacementYear.AllowNegativeNumbers = False
        Me.qtxtReplacementYear.AssociateLabel = Nothing
        Me.qtxtReplacementYear.AssociateLabelAutoSize = False
        Me.qtxtReplacementYear.AssociateLabelHighlightOnFocus = False
        Me.qtxtReplacementYear.AssociateLabelPadding = 0
        Me.qtxtReplacementYear.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtReplacementYear.AssociateLabelText = Nothing
        Me.qtxtReplacementYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReplacementYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReplacementYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReplacementYear.ChangeBackColorOnFocus = True
        Me.qtxtReplacementYear.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.SystemDate
        Me.qtxtReplacementYear.Editable = True
        Me.qtxtReplacementYear.EnforceLowerCase = False
        Me.qtxtReplacementYear.EnforceNormalCase = False
        Me.qtxtReplacementYear.EnforceUpperCase = False
        Me.qtxtReplacementYear.HasAssociateLabel = False
        Me.qtxtReplacementYear.Location = New System.Drawing.Point(164, 54)
        Me.qtxtReplacementYear.MaxLength = 4
        Me.qtxtReplacementYear.MoneyPrecision = 2
        Me.qtxtReplacementYear.Name = "qtxtReplacementYear"
        Me.qtxtReplacementYear.Size = New System.Drawing.Size(43, 20)
        Me.qtxtReplacementYear.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtReplacementYear.StripTabsFromClipboardText = True
        Me.qtxtReplacementYear.TabIndex = 250
        '
        'cmbEndLocation
        '
        Me.cmbEndLocation.AssociateLabel = Nothing
        Me.cmbEndLocation.AssociateLabelAutoSize = False
        Me.cmbEndLocation.AssociateLabelHighlightOnFocus = False
        Me.cmbEndLocation.AssociateLabelPadding = 0
        Me.cmbEndLocation.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.cmbEndLocation.AssociateLabelText = Nothing
        Me.cmbEndLocation.BackColor = System.Drawing.Color.White
        Me.cmbEndLocation.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cmbEndLocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEndLocation.Editable = True
        Me.cmbEndLocation.FormattingEnabled = True
        Me.cmbEndLocation.GrowOnGotFocus = False
        Me.cmbEndLocation.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.NoGrowToFit
        Me.cmbEndLocation.HasAssociateLabel = False
        Me.cmbEndLocation.IsMasterFile = False
        Me.cmbEndLocation.Location = New System.Drawing.Point(164, 158)
        Me.cmbEndLocation.Name = "cmbEndLocation"
        Me.cmbEndLocation.Size = New System.Drawing.Size(333, 21)
        Me.cmbEndLocation.TabIndex = 252
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(71, 161)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 13)
        Me.Label6.TabIndex = 257
        Me.Label6.Text = "Ending Location:"
        '
        'cmbBegLocation
        '
        Me.cmbBegLocation.AssociateLabel = Nothing
        Me.cmbBegLocation.AssociateLabelAutoSize = False
        Me.cmbBegLocation.AssociateLabelHighlightOnFocus = False
        Me.cmbBegLocation.AssociateLabelPadding = 0
        Me.cmbBegLocation.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.cmbBegLocation.AssociateLabelText = Nothing
        Me.cmbBegLocation.BackColor = System.Drawing.Color.White
        Me.cmbBegLocation.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cmbBegLocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBegLocation.Editable = True
        Me.cmbBegLocation.FormattingEnabled = True
        Me.cmbBegLocation.GrowOnGotFocus = False
        Me.cmbBegLocation.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.NoGrowToFit
        Me.cmbBegLocation.HasAssociateLabel = False
        Me.cmbBegLocation.IsMasterFile = False
        Me.cmbBegLocation.Location = New System.Drawing.Point(164, 131)
        Me.cmbBegLocation.Name = "cmbBegLocation"
        Me.cmbBegLocation.Size = New System.Drawing.Size(333, 21)
        Me.cmbBegLocation.TabIndex = 251
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(57, 134)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(101, 13)
        Me.Label7.TabIndex = 256
        Me.Label7.Text = "Beginning Location:"
        '
        'lblReptName
        '
        Me.lblReptName.AutoSize = True
        Me.lblReptName.Location = New System.Drawing.Point(93, 22)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(65, 13)
        Me.lblReptName.TabIndex = 255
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
        Me.qtxtReportName.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Unspecified
        Me.qtxtReportName.Editable = True
        Me.qtxtReportName.EnforceLowerCase = False
        Me.qtxtReportName.EnforceNormalCase = False
        Me.qtxtReportName.EnforceUpperCase = False
        Me.qtxtReportName.HasAssociateLabel = False
        Me.qtxtReportName.Location = New System.Drawing.Point(164, 19)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = 2
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(333, 20)
        Me.qtxtReportName.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtReportName.StripTabsFromClipboardText = True
        Me.qtxtReportName.TabIndex = 249
        '
        'qcmbSort
        '
        Me.qcmbSort.AssociateLabel = Nothing
        Me.qcmbSort.AssociateLabelAutoSize = False
        Me.qcmbSort.AssociateLabelHighlightOnFocus = False
        Me.qcmbSort.AssociateLabelPadding = 0
        Me.qcmbSort.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qcmbSort.AssociateLabelText = Nothing
        Me.qcmbSort.BackColor = System.Drawing.Color.White
        Me.qcmbSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSort.Editable = True
        Me.qcmbSort.FormattingEnabled = True
        Me.qcmbSort.GrowOnGotFocus = False
        Me.qcmbSort.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.NoGrowToFit
        Me.qcmbSort.HasAssociateLabel = False
        Me.qcmbSort.IsMasterFile = False
        Me.qcmbSort.Location = New System.Drawing.Point(164, 92)
        Me.qcmbSort.Name = "qcmbSort"
        Me.qcmbSort.Size = New System.Drawing.Size(51, 21)
        Me.qcmbSort.TabIndex = 261
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(71, 95)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 13)
        Me.Label2.TabIndex = 262
        Me.Label2.Text = "Sort by Location:"
        '
        'ucFAS150
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucFAS150"
        Me.Size = New System.Drawing.Size(612, 288)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents qcmbSort As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbEndCategory As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbBegCategory As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qtxtReplacementYear As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents cmbEndLocation As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbBegLocation As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents qtxtReportName As QSSSystem.GUI.Controls.QSSTextBox
End Class
