<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFAS500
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtCat10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtCat9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtCat8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtCat7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtCat6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtCat5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtCat4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtCat3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtCat2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtCat1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtSite10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtSite9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtSite8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtSite7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtSite6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtSite5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtSite4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtSite3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtSite2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtSite1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtResc10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtResc9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtResc8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtResc7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtResc6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtResc5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtResc4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtResc3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtResc2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtResc1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtRC10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRC9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRC8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRC7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRC6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRC5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRC4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRC3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRC2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtRC1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtWaste5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtWaste4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtWaste3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtWaste2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtWaste1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtDisp = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtEmail = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtAmt = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.cboUpdate = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.txtAge = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.grpGroupBox.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpGroupBox.Controls.Add(Me.txtWaste5)
        Me.grpGroupBox.Controls.Add(Me.txtWaste4)
        Me.grpGroupBox.Controls.Add(Me.txtWaste3)
        Me.grpGroupBox.Controls.Add(Me.txtWaste2)
        Me.grpGroupBox.Controls.Add(Me.txtWaste1)
        Me.grpGroupBox.Controls.Add(Me.TeltanorLabel7)
        Me.grpGroupBox.Controls.Add(Me.txtDisp)
        Me.grpGroupBox.Controls.Add(Me.TeltanorLabel6)
        Me.grpGroupBox.Controls.Add(Me.txtEmail)
        Me.grpGroupBox.Controls.Add(Me.TeltanorLabel5)
        Me.grpGroupBox.Controls.Add(Me.txtAmt)
        Me.grpGroupBox.Controls.Add(Me.cboUpdate)
        Me.grpGroupBox.Controls.Add(Me.txtAge)
        Me.grpGroupBox.Controls.Add(Me.TeltanorLabel4)
        Me.grpGroupBox.Controls.Add(Me.TeltanorLabel3)
        Me.grpGroupBox.Controls.Add(Me.TeltanorLabel2)
        Me.grpGroupBox.Controls.Add(Me.TeltanorLabel1)
        Me.grpGroupBox.Location = New System.Drawing.Point(14, 14)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(873, 212)
        Me.grpGroupBox.TabIndex = 0
        Me.grpGroupBox.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtCat10)
        Me.GroupBox1.Controls.Add(Me.txtCat9)
        Me.GroupBox1.Controls.Add(Me.txtCat8)
        Me.GroupBox1.Controls.Add(Me.txtCat7)
        Me.GroupBox1.Controls.Add(Me.txtCat6)
        Me.GroupBox1.Controls.Add(Me.txtCat5)
        Me.GroupBox1.Controls.Add(Me.txtCat4)
        Me.GroupBox1.Controls.Add(Me.txtCat3)
        Me.GroupBox1.Controls.Add(Me.txtCat2)
        Me.GroupBox1.Controls.Add(Me.txtCat1)
        Me.GroupBox1.Controls.Add(Me.txtSite10)
        Me.GroupBox1.Controls.Add(Me.txtSite9)
        Me.GroupBox1.Controls.Add(Me.txtSite8)
        Me.GroupBox1.Controls.Add(Me.txtSite7)
        Me.GroupBox1.Controls.Add(Me.txtSite6)
        Me.GroupBox1.Controls.Add(Me.txtSite5)
        Me.GroupBox1.Controls.Add(Me.txtSite4)
        Me.GroupBox1.Controls.Add(Me.txtSite3)
        Me.GroupBox1.Controls.Add(Me.txtSite2)
        Me.GroupBox1.Controls.Add(Me.txtSite1)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel10)
        Me.GroupBox1.Controls.Add(Me.txtResc10)
        Me.GroupBox1.Controls.Add(Me.txtResc9)
        Me.GroupBox1.Controls.Add(Me.txtResc8)
        Me.GroupBox1.Controls.Add(Me.txtResc7)
        Me.GroupBox1.Controls.Add(Me.txtResc6)
        Me.GroupBox1.Controls.Add(Me.txtResc5)
        Me.GroupBox1.Controls.Add(Me.txtResc4)
        Me.GroupBox1.Controls.Add(Me.txtResc3)
        Me.GroupBox1.Controls.Add(Me.txtResc2)
        Me.GroupBox1.Controls.Add(Me.txtResc1)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel9)
        Me.GroupBox1.Controls.Add(Me.txtRC10)
        Me.GroupBox1.Controls.Add(Me.txtRC9)
        Me.GroupBox1.Controls.Add(Me.txtRC8)
        Me.GroupBox1.Controls.Add(Me.txtRC7)
        Me.GroupBox1.Controls.Add(Me.txtRC6)
        Me.GroupBox1.Controls.Add(Me.txtRC5)
        Me.GroupBox1.Controls.Add(Me.txtRC4)
        Me.GroupBox1.Controls.Add(Me.txtRC3)
        Me.GroupBox1.Controls.Add(Me.txtRC2)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel8)
        Me.GroupBox1.Controls.Add(Me.txtRC1)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel11)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 232)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(873, 222)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Excluded from Auto-Inactivation"
        '
        'txtCat10
        '
        Me.txtCat10.AllowNegativeNumbers = False
        Me.txtCat10.AssociateLabel = Nothing
        Me.txtCat10.AssociateLabelAutoSize = False
        Me.txtCat10.AssociateLabelHighlightOnFocus = False
        Me.txtCat10.AssociateLabelPadding = 0
        Me.txtCat10.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtCat10.AssociateLabelText = Nothing
        Me.txtCat10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCat10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCat10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtCat10.ChangeBackColorOnFocus = True
        Me.txtCat10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.OneNumericOnly
        Me.txtCat10.Editable = True
        Me.txtCat10.EnforceLowerCase = False
        Me.txtCat10.EnforceNormalCase = False
        Me.txtCat10.EnforceUpperCase = False
        Me.txtCat10.HasAssociateLabel = False
        Me.txtCat10.Location = New System.Drawing.Point(656, 139)
        Me.txtCat10.MaxLength = 2
        Me.txtCat10.MoneyPrecision = 2
        Me.txtCat10.Name = "txtCat10"
        Me.txtCat10.Size = New System.Drawing.Size(34, 20)
        Me.txtCat10.StripTabsAndNewlinesFromClipboardText = False
        Me.txtCat10.StripTabsFromClipboardText = True
        Me.txtCat10.TabIndex = 39
        '
        'txtCat9
        '
        Me.txtCat9.AllowNegativeNumbers = False
        Me.txtCat9.AssociateLabel = Nothing
        Me.txtCat9.AssociateLabelAutoSize = False
        Me.txtCat9.AssociateLabelHighlightOnFocus = False
        Me.txtCat9.AssociateLabelPadding = 0
        Me.txtCat9.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtCat9.AssociateLabelText = Nothing
        Me.txtCat9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCat9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCat9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtCat9.ChangeBackColorOnFocus = True
        Me.txtCat9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.OneNumericOnly
        Me.txtCat9.Editable = True
        Me.txtCat9.EnforceLowerCase = False
        Me.txtCat9.EnforceNormalCase = False
        Me.txtCat9.EnforceUpperCase = False
        Me.txtCat9.HasAssociateLabel = False
        Me.txtCat9.Location = New System.Drawing.Point(616, 139)
        Me.txtCat9.MaxLength = 2
        Me.txtCat9.MoneyPrecision = 2
        Me.txtCat9.Name = "txtCat9"
        Me.txtCat9.Size = New System.Drawing.Size(34, 20)
        Me.txtCat9.StripTabsAndNewlinesFromClipboardText = False
        Me.txtCat9.StripTabsFromClipboardText = True
        Me.txtCat9.TabIndex = 38
        '
        'txtCat8
        '
        Me.txtCat8.AllowNegativeNumbers = False
        Me.txtCat8.AssociateLabel = Nothing
        Me.txtCat8.AssociateLabelAutoSize = False
        Me.txtCat8.AssociateLabelHighlightOnFocus = False
        Me.txtCat8.AssociateLabelPadding = 0
        Me.txtCat8.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtCat8.AssociateLabelText = Nothing
        Me.txtCat8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCat8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCat8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtCat8.ChangeBackColorOnFocus = True
        Me.txtCat8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.OneNumericOnly
        Me.txtCat8.Editable = True
        Me.txtCat8.EnforceLowerCase = False
        Me.txtCat8.EnforceNormalCase = False
        Me.txtCat8.EnforceUpperCase = False
        Me.txtCat8.HasAssociateLabel = False
        Me.txtCat8.Location = New System.Drawing.Point(576, 139)
        Me.txtCat8.MaxLength = 2
        Me.txtCat8.MoneyPrecision = 2
        Me.txtCat8.Name = "txtCat8"
        Me.txtCat8.Size = New System.Drawing.Size(34, 20)
        Me.txtCat8.StripTabsAndNewlinesFromClipboardText = False
        Me.txtCat8.StripTabsFromClipboardText = True
        Me.txtCat8.TabIndex = 37
        '
        'txtCat7
        '
        Me.txtCat7.AllowNegativeNumbers = False
        Me.txtCat7.AssociateLabel = Nothing
        Me.txtCat7.AssociateLabelAutoSize = False
        Me.txtCat7.AssociateLabelHighlightOnFocus = False
        Me.txtCat7.AssociateLabelPadding = 0
        Me.txtCat7.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtCat7.AssociateLabelText = Nothing
        Me.txtCat7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCat7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCat7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtCat7.ChangeBackColorOnFocus = True
        Me.txtCat7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.OneNumericOnly
        Me.txtCat7.Editable = True
        Me.txtCat7.EnforceLowerCase = False
        Me.txtCat7.EnforceNormalCase = False
        Me.txtCat7.EnforceUpperCase = False
        Me.txtCat7.HasAssociateLabel = False
        Me.txtCat7.Location = New System.Drawing.Point(536, 139)
        Me.txtCat7.MaxLength = 2
        Me.txtCat7.MoneyPrecision = 2
        Me.txtCat7.Name = "txtCat7"
        Me.txtCat7.Size = New System.Drawing.Size(34, 20)
        Me.txtCat7.StripTabsAndNewlinesFromClipboardText = False
        Me.txtCat7.StripTabsFromClipboardText = True
        Me.txtCat7.TabIndex = 36
        '
        'txtCat6
        '
        Me.txtCat6.AllowNegativeNumbers = False
        Me.txtCat6.AssociateLabel = Nothing
        Me.txtCat6.AssociateLabelAutoSize = False
        Me.txtCat6.AssociateLabelHighlightOnFocus = False
        Me.txtCat6.AssociateLabelPadding = 0
        Me.txtCat6.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtCat6.AssociateLabelText = Nothing
        Me.txtCat6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCat6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCat6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtCat6.ChangeBackColorOnFocus = True
        Me.txtCat6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.OneNumericOnly
        Me.txtCat6.Editable = True
        Me.txtCat6.EnforceLowerCase = False
        Me.txtCat6.EnforceNormalCase = False
        Me.txtCat6.EnforceUpperCase = False
        Me.txtCat6.HasAssociateLabel = False
        Me.txtCat6.Location = New System.Drawing.Point(496, 139)
        Me.txtCat6.MaxLength = 2
        Me.txtCat6.MoneyPrecision = 2
        Me.txtCat6.Name = "txtCat6"
        Me.txtCat6.Size = New System.Drawing.Size(34, 20)
        Me.txtCat6.StripTabsAndNewlinesFromClipboardText = False
        Me.txtCat6.StripTabsFromClipboardText = True
        Me.txtCat6.TabIndex = 35
        '
        'txtCat5
        '
        Me.txtCat5.AllowNegativeNumbers = False
        Me.txtCat5.AssociateLabel = Nothing
        Me.txtCat5.AssociateLabelAutoSize = False
        Me.txtCat5.AssociateLabelHighlightOnFocus = False
        Me.txtCat5.AssociateLabelPadding = 0
        Me.txtCat5.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtCat5.AssociateLabelText = Nothing
        Me.txtCat5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCat5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCat5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtCat5.ChangeBackColorOnFocus = True
        Me.txtCat5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.OneNumericOnly
        Me.txtCat5.Editable = True
        Me.txtCat5.EnforceLowerCase = False
        Me.txtCat5.EnforceNormalCase = False
        Me.txtCat5.EnforceUpperCase = False
        Me.txtCat5.HasAssociateLabel = False
        Me.txtCat5.Location = New System.Drawing.Point(456, 139)
        Me.txtCat5.MaxLength = 2
        Me.txtCat5.MoneyPrecision = 2
        Me.txtCat5.Name = "txtCat5"
        Me.txtCat5.Size = New System.Drawing.Size(34, 20)
        Me.txtCat5.StripTabsAndNewlinesFromClipboardText = False
        Me.txtCat5.StripTabsFromClipboardText = True
        Me.txtCat5.TabIndex = 34
        '
        'txtCat4
        '
        Me.txtCat4.AllowNegativeNumbers = False
        Me.txtCat4.AssociateLabel = Nothing
        Me.txtCat4.AssociateLabelAutoSize = False
        Me.txtCat4.AssociateLabelHighlightOnFocus = False
        Me.txtCat4.AssociateLabelPadding = 0
        Me.txtCat4.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtCat4.AssociateLabelText = Nothing
        Me.txtCat4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCat4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCat4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtCat4.ChangeBackColorOnFocus = True
        Me.txtCat4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.OneNumericOnly
        Me.txtCat4.Editable = True
        Me.txtCat4.EnforceLowerCase = False
        Me.txtCat4.EnforceNormalCase = False
        Me.txtCat4.EnforceUpperCase = False
        Me.txtCat4.HasAssociateLabel = False
        Me.txtCat4.Location = New System.Drawing.Point(416, 139)
        Me.txtCat4.MaxLength = 2
        Me.txtCat4.MoneyPrecision = 2
        Me.txtCat4.Name = "txtCat4"
        Me.txtCat4.Size = New System.Drawing.Size(34, 20)
        Me.txtCat4.StripTabsAndNewlinesFromClipboardText = False
        Me.txtCat4.StripTabsFromClipboardText = True
        Me.txtCat4.TabIndex = 33
        '
        'txtCat3
        '
        Me.txtCat3.AllowNegativeNumbers = False
        Me.txtCat3.AssociateLabel = Nothing
        Me.txtCat3.AssociateLabelAutoSize = False
        Me.txtCat3.AssociateLabelHighlightOnFocus = False
        Me.txtCat3.AssociateLabelPadding = 0
        Me.txtCat3.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtCat3.AssociateLabelText = Nothing
        Me.txtCat3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCat3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCat3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtCat3.ChangeBackColorOnFocus = True
        Me.txtCat3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.OneNumericOnly
        Me.txtCat3.Editable = True
        Me.txtCat3.EnforceLowerCase = False
        Me.txtCat3.EnforceNormalCase = False
        Me.txtCat3.EnforceUpperCase = False
        Me.txtCat3.HasAssociateLabel = False
        Me.txtCat3.Location = New System.Drawing.Point(376, 139)
        Me.txtCat3.MaxLength = 2
        Me.txtCat3.MoneyPrecision = 2
        Me.txtCat3.Name = "txtCat3"
        Me.txtCat3.Size = New System.Drawing.Size(34, 20)
        Me.txtCat3.StripTabsAndNewlinesFromClipboardText = False
        Me.txtCat3.StripTabsFromClipboardText = True
        Me.txtCat3.TabIndex = 32
        '
        'txtCat2
        '
        Me.txtCat2.AllowNegativeNumbers = False
        Me.txtCat2.AssociateLabel = Nothing
        Me.txtCat2.AssociateLabelAutoSize = False
        Me.txtCat2.AssociateLabelHighlightOnFocus = False
        Me.txtCat2.AssociateLabelPadding = 0
        Me.txtCat2.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtCat2.AssociateLabelText = Nothing
        Me.txtCat2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCat2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCat2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtCat2.ChangeBackColorOnFocus = True
        Me.txtCat2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.OneNumericOnly
        Me.txtCat2.Editable = True
        Me.txtCat2.EnforceLowerCase = False
        Me.txtCat2.EnforceNormalCase = False
        Me.txtCat2.EnforceUpperCase = False
        Me.txtCat2.HasAssociateLabel = False
        Me.txtCat2.Location = New System.Drawing.Point(336, 139)
        Me.txtCat2.MaxLength = 2
        Me.txtCat2.MoneyPrecision = 2
        Me.txtCat2.Name = "txtCat2"
        Me.txtCat2.Size = New System.Drawing.Size(34, 20)
        Me.txtCat2.StripTabsAndNewlinesFromClipboardText = False
        Me.txtCat2.StripTabsFromClipboardText = True
        Me.txtCat2.TabIndex = 31
        '
        'txtCat1
        '
        Me.txtCat1.AllowNegativeNumbers = False
        Me.txtCat1.AssociateLabel = Nothing
        Me.txtCat1.AssociateLabelAutoSize = False
        Me.txtCat1.AssociateLabelHighlightOnFocus = False
        Me.txtCat1.AssociateLabelPadding = 0
        Me.txtCat1.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtCat1.AssociateLabelText = Nothing
        Me.txtCat1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCat1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtCat1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtCat1.ChangeBackColorOnFocus = True
        Me.txtCat1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.OneNumericOnly
        Me.txtCat1.Editable = True
        Me.txtCat1.EnforceLowerCase = False
        Me.txtCat1.EnforceNormalCase = False
        Me.txtCat1.EnforceUpperCase = False
        Me.txtCat1.HasAssociateLabel = False
        Me.txtCat1.Location = New System.Drawing.Point(296, 139)
        Me.txtCat1.MaxLength = 2
        Me.txtCat1.MoneyPrecision = 2
        Me.txtCat1.Name = "txtCat1"
        Me.txtCat1.Size = New System.Drawing.Size(34, 20)
        Me.txtCat1.StripTabsAndNewlinesFromClipboardText = False
        Me.txtCat1.StripTabsFromClipboardText = True
        Me.txtCat1.TabIndex = 30
        '
        'txtSite10
        '
        Me.txtSite10.AllowNegativeNumbers = False
        Me.txtSite10.AssociateLabel = Nothing
        Me.txtSite10.AssociateLabelAutoSize = False
        Me.txtSite10.AssociateLabelHighlightOnFocus = False
        Me.txtSite10.AssociateLabelPadding = 0
        Me.txtSite10.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtSite10.AssociateLabelText = Nothing
        Me.txtSite10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSite10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSite10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtSite10.ChangeBackColorOnFocus = True
        Me.txtSite10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtSite10.Editable = True
        Me.txtSite10.EnforceLowerCase = False
        Me.txtSite10.EnforceNormalCase = False
        Me.txtSite10.EnforceUpperCase = False
        Me.txtSite10.HasAssociateLabel = False
        Me.txtSite10.Location = New System.Drawing.Point(656, 113)
        Me.txtSite10.MaxLength = 4
        Me.txtSite10.MoneyPrecision = 2
        Me.txtSite10.Name = "txtSite10"
        Me.txtSite10.Size = New System.Drawing.Size(34, 20)
        Me.txtSite10.StripTabsAndNewlinesFromClipboardText = True
        Me.txtSite10.StripTabsFromClipboardText = True
        Me.txtSite10.TabIndex = 29
        '
        'txtSite9
        '
        Me.txtSite9.AllowNegativeNumbers = False
        Me.txtSite9.AssociateLabel = Nothing
        Me.txtSite9.AssociateLabelAutoSize = False
        Me.txtSite9.AssociateLabelHighlightOnFocus = False
        Me.txtSite9.AssociateLabelPadding = 0
        Me.txtSite9.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtSite9.AssociateLabelText = Nothing
        Me.txtSite9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSite9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSite9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtSite9.ChangeBackColorOnFocus = True
        Me.txtSite9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtSite9.Editable = True
        Me.txtSite9.EnforceLowerCase = False
        Me.txtSite9.EnforceNormalCase = False
        Me.txtSite9.EnforceUpperCase = False
        Me.txtSite9.HasAssociateLabel = False
        Me.txtSite9.Location = New System.Drawing.Point(616, 113)
        Me.txtSite9.MaxLength = 4
        Me.txtSite9.MoneyPrecision = 2
        Me.txtSite9.Name = "txtSite9"
        Me.txtSite9.Size = New System.Drawing.Size(34, 20)
        Me.txtSite9.StripTabsAndNewlinesFromClipboardText = True
        Me.txtSite9.StripTabsFromClipboardText = True
        Me.txtSite9.TabIndex = 28
        '
        'txtSite8
        '
        Me.txtSite8.AllowNegativeNumbers = False
        Me.txtSite8.AssociateLabel = Nothing
        Me.txtSite8.AssociateLabelAutoSize = False
        Me.txtSite8.AssociateLabelHighlightOnFocus = False
        Me.txtSite8.AssociateLabelPadding = 0
        Me.txtSite8.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtSite8.AssociateLabelText = Nothing
        Me.txtSite8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSite8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSite8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtSite8.ChangeBackColorOnFocus = True
        Me.txtSite8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtSite8.Editable = True
        Me.txtSite8.EnforceLowerCase = False
        Me.txtSite8.EnforceNormalCase = False
        Me.txtSite8.EnforceUpperCase = False
        Me.txtSite8.HasAssociateLabel = False
        Me.txtSite8.Location = New System.Drawing.Point(576, 113)
        Me.txtSite8.MaxLength = 4
        Me.txtSite8.MoneyPrecision = 2
        Me.txtSite8.Name = "txtSite8"
        Me.txtSite8.Size = New System.Drawing.Size(34, 20)
        Me.txtSite8.StripTabsAndNewlinesFromClipboardText = True
        Me.txtSite8.StripTabsFromClipboardText = True
        Me.txtSite8.TabIndex = 27
        '
        'txtSite7
        '
        Me.txtSite7.AllowNegativeNumbers = False
        Me.txtSite7.AssociateLabel = Nothing
        Me.txtSite7.AssociateLabelAutoSize = False
        Me.txtSite7.AssociateLabelHighlightOnFocus = False
        Me.txtSite7.AssociateLabelPadding = 0
        Me.txtSite7.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtSite7.AssociateLabelText = Nothing
        Me.txtSite7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSite7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSite7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtSite7.ChangeBackColorOnFocus = True
        Me.txtSite7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtSite7.Editable = True
        Me.txtSite7.EnforceLowerCase = False
        Me.txtSite7.EnforceNormalCase = False
        Me.txtSite7.EnforceUpperCase = False
        Me.txtSite7.HasAssociateLabel = False
        Me.txtSite7.Location = New System.Drawing.Point(536, 113)
        Me.txtSite7.MaxLength = 4
        Me.txtSite7.MoneyPrecision = 2
        Me.txtSite7.Name = "txtSite7"
        Me.txtSite7.Size = New System.Drawing.Size(34, 20)
        Me.txtSite7.StripTabsAndNewlinesFromClipboardText = True
        Me.txtSite7.StripTabsFromClipboardText = True
        Me.txtSite7.TabIndex = 26
        '
        'txtSite6
        '
        Me.txtSite6.AllowNegativeNumbers = False
        Me.txtSite6.AssociateLabel = Nothing
        Me.txtSite6.AssociateLabelAutoSize = False
        Me.txtSite6.AssociateLabelHighlightOnFocus = False
        Me.txtSite6.AssociateLabelPadding = 0
        Me.txtSite6.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtSite6.AssociateLabelText = Nothing
        Me.txtSite6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSite6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSite6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtSite6.ChangeBackColorOnFocus = True
        Me.txtSite6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtSite6.Editable = True
        Me.txtSite6.EnforceLowerCase = False
        Me.txtSite6.EnforceNormalCase = False
        Me.txtSite6.EnforceUpperCase = False
        Me.txtSite6.HasAssociateLabel = False
        Me.txtSite6.Location = New System.Drawing.Point(496, 113)
        Me.txtSite6.MaxLength = 4
        Me.txtSite6.MoneyPrecision = 2
        Me.txtSite6.Name = "txtSite6"
        Me.txtSite6.Size = New System.Drawing.Size(34, 20)
        Me.txtSite6.StripTabsAndNewlinesFromClipboardText = True
        Me.txtSite6.StripTabsFromClipboardText = True
        Me.txtSite6.TabIndex = 25
        '
        'txtSite5
        '
        Me.txtSite5.AllowNegativeNumbers = False
        Me.txtSite5.AssociateLabel = Nothing
        Me.txtSite5.AssociateLabelAutoSize = False
        Me.txtSite5.AssociateLabelHighlightOnFocus = False
        Me.txtSite5.AssociateLabelPadding = 0
        Me.txtSite5.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtSite5.AssociateLabelText = Nothing
        Me.txtSite5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSite5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSite5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtSite5.ChangeBackColorOnFocus = True
        Me.txtSite5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtSite5.Editable = True
        Me.txtSite5.EnforceLowerCase = False
        Me.txtSite5.EnforceNormalCase = False
        Me.txtSite5.EnforceUpperCase = False
        Me.txtSite5.HasAssociateLabel = False
        Me.txtSite5.Location = New System.Drawing.Point(456, 113)
        Me.txtSite5.MaxLength = 4
        Me.txtSite5.MoneyPrecision = 2
        Me.txtSite5.Name = "txtSite5"
        Me.txtSite5.Size = New System.Drawing.Size(34, 20)
        Me.txtSite5.StripTabsAndNewlinesFromClipboardText = True
        Me.txtSite5.StripTabsFromClipboardText = True
        Me.txtSite5.TabIndex = 24
        '
        'txtSite4
        '
        Me.txtSite4.AllowNegativeNumbers = False
        Me.txtSite4.AssociateLabel = Nothing
        Me.txtSite4.AssociateLabelAutoSize = False
        Me.txtSite4.AssociateLabelHighlightOnFocus = False
        Me.txtSite4.AssociateLabelPadding = 0
        Me.txtSite4.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtSite4.AssociateLabelText = Nothing
        Me.txtSite4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSite4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSite4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtSite4.ChangeBackColorOnFocus = True
        Me.txtSite4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtSite4.Editable = True
        Me.txtSite4.EnforceLowerCase = False
        Me.txtSite4.EnforceNormalCase = False
        Me.txtSite4.EnforceUpperCase = False
        Me.txtSite4.HasAssociateLabel = False
        Me.txtSite4.Location = New System.Drawing.Point(416, 113)
        Me.txtSite4.MaxLength = 4
        Me.txtSite4.MoneyPrecision = 2
        Me.txtSite4.Name = "txtSite4"
        Me.txtSite4.Size = New System.Drawing.Size(34, 20)
        Me.txtSite4.StripTabsAndNewlinesFromClipboardText = True
        Me.txtSite4.StripTabsFromClipboardText = True
        Me.txtSite4.TabIndex = 23
        '
        'txtSite3
        '
        Me.txtSite3.AllowNegativeNumbers = False
        Me.txtSite3.AssociateLabel = Nothing
        Me.txtSite3.AssociateLabelAutoSize = False
        Me.txtSite3.AssociateLabelHighlightOnFocus = False
        Me.txtSite3.AssociateLabelPadding = 0
        Me.txtSite3.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtSite3.AssociateLabelText = Nothing
        Me.txtSite3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSite3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSite3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtSite3.ChangeBackColorOnFocus = True
        Me.txtSite3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtSite3.Editable = True
        Me.txtSite3.EnforceLowerCase = False
        Me.txtSite3.EnforceNormalCase = False
        Me.txtSite3.EnforceUpperCase = False
        Me.txtSite3.HasAssociateLabel = False
        Me.txtSite3.Location = New System.Drawing.Point(376, 113)
        Me.txtSite3.MaxLength = 4
        Me.txtSite3.MoneyPrecision = 2
        Me.txtSite3.Name = "txtSite3"
        Me.txtSite3.Size = New System.Drawing.Size(34, 20)
        Me.txtSite3.StripTabsAndNewlinesFromClipboardText = True
        Me.txtSite3.StripTabsFromClipboardText = True
        Me.txtSite3.TabIndex = 22
        '
        'txtSite2
        '
        Me.txtSite2.AllowNegativeNumbers = False
        Me.txtSite2.AssociateLabel = Nothing
        Me.txtSite2.AssociateLabelAutoSize = False
        Me.txtSite2.AssociateLabelHighlightOnFocus = False
        Me.txtSite2.AssociateLabelPadding = 0
        Me.txtSite2.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtSite2.AssociateLabelText = Nothing
        Me.txtSite2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSite2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSite2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtSite2.ChangeBackColorOnFocus = True
        Me.txtSite2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtSite2.Editable = True
        Me.txtSite2.EnforceLowerCase = False
        Me.txtSite2.EnforceNormalCase = False
        Me.txtSite2.EnforceUpperCase = False
        Me.txtSite2.HasAssociateLabel = False
        Me.txtSite2.Location = New System.Drawing.Point(336, 113)
        Me.txtSite2.MaxLength = 4
        Me.txtSite2.MoneyPrecision = 2
        Me.txtSite2.Name = "txtSite2"
        Me.txtSite2.Size = New System.Drawing.Size(34, 20)
        Me.txtSite2.StripTabsAndNewlinesFromClipboardText = True
        Me.txtSite2.StripTabsFromClipboardText = True
        Me.txtSite2.TabIndex = 21
        '
        'txtSite1
        '
        Me.txtSite1.AllowNegativeNumbers = False
        Me.txtSite1.AssociateLabel = Nothing
        Me.txtSite1.AssociateLabelAutoSize = False
        Me.txtSite1.AssociateLabelHighlightOnFocus = False
        Me.txtSite1.AssociateLabelPadding = 0
        Me.txtSite1.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtSite1.AssociateLabelText = Nothing
        Me.txtSite1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSite1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSite1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtSite1.ChangeBackColorOnFocus = True
        Me.txtSite1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtSite1.Editable = True
        Me.txtSite1.EnforceLowerCase = False
        Me.txtSite1.EnforceNormalCase = False
        Me.txtSite1.EnforceUpperCase = False
        Me.txtSite1.HasAssociateLabel = False
        Me.txtSite1.Location = New System.Drawing.Point(296, 113)
        Me.txtSite1.MaxLength = 4
        Me.txtSite1.MoneyPrecision = 2
        Me.txtSite1.Name = "txtSite1"
        Me.txtSite1.Size = New System.Drawing.Size(34, 20)
        Me.txtSite1.StripTabsAndNewlinesFromClipboardText = True
        Me.txtSite1.StripTabsFromClipboardText = True
        Me.txtSite1.TabIndex = 20
        '
        'TeltanorLabel10
        '
        Me.TeltanorLabel10.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel10.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel10.Location = New System.Drawing.Point(143, 116)
        Me.TeltanorLabel10.Name = "TeltanorLabel10"
        Me.TeltanorLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.Size = New System.Drawing.Size(147, 13)
        Me.TeltanorLabel10.TabIndex = 472
        Me.TeltanorLabel10.Text = "Sites:"
        Me.TeltanorLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel10.WillDrawBorder = True
        '
        'txtResc10
        '
        Me.txtResc10.AllowNegativeNumbers = False
        Me.txtResc10.AssociateLabel = Nothing
        Me.txtResc10.AssociateLabelAutoSize = False
        Me.txtResc10.AssociateLabelHighlightOnFocus = False
        Me.txtResc10.AssociateLabelPadding = 0
        Me.txtResc10.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtResc10.AssociateLabelText = Nothing
        Me.txtResc10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtResc10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtResc10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtResc10.ChangeBackColorOnFocus = True
        Me.txtResc10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtResc10.Editable = True
        Me.txtResc10.EnforceLowerCase = False
        Me.txtResc10.EnforceNormalCase = False
        Me.txtResc10.EnforceUpperCase = False
        Me.txtResc10.HasAssociateLabel = False
        Me.txtResc10.Location = New System.Drawing.Point(656, 87)
        Me.txtResc10.MaxLength = 4
        Me.txtResc10.MoneyPrecision = 2
        Me.txtResc10.Name = "txtResc10"
        Me.txtResc10.Size = New System.Drawing.Size(34, 20)
        Me.txtResc10.StripTabsAndNewlinesFromClipboardText = True
        Me.txtResc10.StripTabsFromClipboardText = True
        Me.txtResc10.TabIndex = 19
        '
        'txtResc9
        '
        Me.txtResc9.AllowNegativeNumbers = False
        Me.txtResc9.AssociateLabel = Nothing
        Me.txtResc9.AssociateLabelAutoSize = False
        Me.txtResc9.AssociateLabelHighlightOnFocus = False
        Me.txtResc9.AssociateLabelPadding = 0
        Me.txtResc9.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtResc9.AssociateLabelText = Nothing
        Me.txtResc9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtResc9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtResc9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtResc9.ChangeBackColorOnFocus = True
        Me.txtResc9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtResc9.Editable = True
        Me.txtResc9.EnforceLowerCase = False
        Me.txtResc9.EnforceNormalCase = False
        Me.txtResc9.EnforceUpperCase = False
        Me.txtResc9.HasAssociateLabel = False
        Me.txtResc9.Location = New System.Drawing.Point(616, 87)
        Me.txtResc9.MaxLength = 4
        Me.txtResc9.MoneyPrecision = 2
        Me.txtResc9.Name = "txtResc9"
        Me.txtResc9.Size = New System.Drawing.Size(34, 20)
        Me.txtResc9.StripTabsAndNewlinesFromClipboardText = True
        Me.txtResc9.StripTabsFromClipboardText = True
        Me.txtResc9.TabIndex = 18
        '
        'txtResc8
        '
        Me.txtResc8.AllowNegativeNumbers = False
        Me.txtResc8.AssociateLabel = Nothing
        Me.txtResc8.AssociateLabelAutoSize = False
        Me.txtResc8.AssociateLabelHighlightOnFocus = False
        Me.txtResc8.AssociateLabelPadding = 0
        Me.txtResc8.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtResc8.AssociateLabelText = Nothing
        Me.txtResc8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtResc8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtResc8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtResc8.ChangeBackColorOnFocus = True
        Me.txtResc8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtResc8.Editable = True
        Me.txtResc8.EnforceLowerCase = False
        Me.txtResc8.EnforceNormalCase = False
        Me.txtResc8.EnforceUpperCase = False
        Me.txtResc8.HasAssociateLabel = False
        Me.txtResc8.Location = New System.Drawing.Point(576, 87)
        Me.txtResc8.MaxLength = 4
        Me.txtResc8.MoneyPrecision = 2
        Me.txtResc8.Name = "txtResc8"
        Me.txtResc8.Size = New System.Drawing.Size(34, 20)
        Me.txtResc8.StripTabsAndNewlinesFromClipboardText = True
        Me.txtResc8.StripTabsFromClipboardText = True
        Me.txtResc8.TabIndex = 17
        '
        'txtResc7
        '
        Me.txtResc7.AllowNegativeNumbers = False
        Me.txtResc7.AssociateLabel = Nothing
        Me.txtResc7.AssociateLabelAutoSize = False
        Me.txtResc7.AssociateLabelHighlightOnFocus = False
        Me.txtResc7.AssociateLabelPadding = 0
        Me.txtResc7.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtResc7.AssociateLabelText = Nothing
        Me.txtResc7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtResc7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtResc7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtResc7.ChangeBackColorOnFocus = True
        Me.txtResc7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtResc7.Editable = True
        Me.txtResc7.EnforceLowerCase = False
        Me.txtResc7.EnforceNormalCase = False
        Me.txtResc7.EnforceUpperCase = False
        Me.txtResc7.HasAssociateLabel = False
        Me.txtResc7.Location = New System.Drawing.Point(536, 87)
        Me.txtResc7.MaxLength = 4
        Me.txtResc7.MoneyPrecision = 2
        Me.txtResc7.Name = "txtResc7"
        Me.txtResc7.Size = New System.Drawing.Size(34, 20)
        Me.txtResc7.StripTabsAndNewlinesFromClipboardText = True
        Me.txtResc7.StripTabsFromClipboardText = True
        Me.txtResc7.TabIndex = 16
        '
        'txtResc6
        '
        Me.txtResc6.AllowNegativeNumbers = False
        Me.txtResc6.AssociateLabel = Nothing
        Me.txtResc6.AssociateLabelAutoSize = False
        Me.txtResc6.AssociateLabelHighlightOnFocus = False
        Me.txtResc6.AssociateLabelPadding = 0
        Me.txtResc6.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtResc6.AssociateLabelText = Nothing
        Me.txtResc6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtResc6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtResc6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtResc6.ChangeBackColorOnFocus = True
        Me.txtResc6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtResc6.Editable = True
        Me.txtResc6.EnforceLowerCase = False
        Me.txtResc6.EnforceNormalCase = False
        Me.txtResc6.EnforceUpperCase = False
        Me.txtResc6.HasAssociateLabel = False
        Me.txtResc6.Location = New System.Drawing.Point(496, 87)
        Me.txtResc6.MaxLength = 4
        Me.txtResc6.MoneyPrecision = 2
        Me.txtResc6.Name = "txtResc6"
        Me.txtResc6.Size = New System.Drawing.Size(34, 20)
        Me.txtResc6.StripTabsAndNewlinesFromClipboardText = True
        Me.txtResc6.StripTabsFromClipboardText = True
        Me.txtResc6.TabIndex = 15
        '
        'txtResc5
        '
        Me.txtResc5.AllowNegativeNumbers = False
        Me.txtResc5.AssociateLabel = Nothing
        Me.txtResc5.AssociateLabelAutoSize = False
        Me.txtResc5.AssociateLabelHighlightOnFocus = False
        Me.txtResc5.AssociateLabelPadding = 0
        Me.txtResc5.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtResc5.AssociateLabelText = Nothing
        Me.txtResc5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtResc5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtResc5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtResc5.ChangeBackColorOnFocus = True
        Me.txtResc5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtResc5.Editable = True
        Me.txtResc5.EnforceLowerCase = False
        Me.txtResc5.EnforceNormalCase = False
        Me.txtResc5.EnforceUpperCase = False
        Me.txtResc5.HasAssociateLabel = False
        Me.txtResc5.Location = New System.Drawing.Point(456, 87)
        Me.txtResc5.MaxLength = 4
        Me.txtResc5.MoneyPrecision = 2
        Me.txtResc5.Name = "txtResc5"
        Me.txtResc5.Size = New System.Drawing.Size(34, 20)
        Me.txtResc5.StripTabsAndNewlinesFromClipboardText = True
        Me.txtResc5.StripTabsFromClipboardText = True
        Me.txtResc5.TabIndex = 14
        '
        'txtResc4
        '
        Me.txtResc4.AllowNegativeNumbers = False
        Me.txtResc4.AssociateLabel = Nothing
        Me.txtResc4.AssociateLabelAutoSize = False
        Me.txtResc4.AssociateLabelHighlightOnFocus = False
        Me.txtResc4.AssociateLabelPadding = 0
        Me.txtResc4.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtResc4.AssociateLabelText = Nothing
        Me.txtResc4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtResc4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtResc4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtResc4.ChangeBackColorOnFocus = True
        Me.txtResc4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtResc4.Editable = True
        Me.txtResc4.EnforceLowerCase = False
        Me.txtResc4.EnforceNormalCase = False
        Me.txtResc4.EnforceUpperCase = False
        Me.txtResc4.HasAssociateLabel = False
        Me.txtResc4.Location = New System.Drawing.Point(416, 87)
        Me.txtResc4.MaxLength = 4
        Me.txtResc4.MoneyPrecision = 2
        Me.txtResc4.Name = "txtResc4"
        Me.txtResc4.Size = New System.Drawing.Size(34, 20)
        Me.txtResc4.StripTabsAndNewlinesFromClipboardText = True
        Me.txtResc4.StripTabsFromClipboardText = True
        Me.txtResc4.TabIndex = 13
        '
        'txtResc3
        '
        Me.txtResc3.AllowNegativeNumbers = False
        Me.txtResc3.AssociateLabel = Nothing
        Me.txtResc3.AssociateLabelAutoSize = False
        Me.txtResc3.AssociateLabelHighlightOnFocus = False
        Me.txtResc3.AssociateLabelPadding = 0
        Me.txtResc3.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtResc3.AssociateLabelText = Nothing
        Me.txtResc3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtResc3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtResc3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtResc3.ChangeBackColorOnFocus = True
        Me.txtResc3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtResc3.Editable = True
        Me.txtResc3.EnforceLowerCase = False
        Me.txtResc3.EnforceNormalCase = False
        Me.txtResc3.EnforceUpperCase = False
        Me.txtResc3.HasAssociateLabel = False
        Me.txtResc3.Location = New System.Drawing.Point(376, 87)
        Me.txtResc3.MaxLength = 4
        Me.txtResc3.MoneyPrecision = 2
        Me.txtResc3.Name = "txtResc3"
        Me.txtResc3.Size = New System.Drawing.Size(34, 20)
        Me.txtResc3.StripTabsAndNewlinesFromClipboardText = True
        Me.txtResc3.StripTabsFromClipboardText = True
        Me.txtResc3.TabIndex = 12
        '
        'txtResc2
        '
        Me.txtResc2.AllowNegativeNumbers = False
        Me.txtResc2.AssociateLabel = Nothing
        Me.txtResc2.AssociateLabelAutoSize = False
        Me.txtResc2.AssociateLabelHighlightOnFocus = False
        Me.txtResc2.AssociateLabelPadding = 0
        Me.txtResc2.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtResc2.AssociateLabelText = Nothing
        Me.txtResc2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtResc2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtResc2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtResc2.ChangeBackColorOnFocus = True
        Me.txtResc2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtResc2.Editable = True
        Me.txtResc2.EnforceLowerCase = False
        Me.txtResc2.EnforceNormalCase = False
        Me.txtResc2.EnforceUpperCase = False
        Me.txtResc2.HasAssociateLabel = False
        Me.txtResc2.Location = New System.Drawing.Point(336, 87)
        Me.txtResc2.MaxLength = 4
        Me.txtResc2.MoneyPrecision = 2
        Me.txtResc2.Name = "txtResc2"
        Me.txtResc2.Size = New System.Drawing.Size(34, 20)
        Me.txtResc2.StripTabsAndNewlinesFromClipboardText = True
        Me.txtResc2.StripTabsFromClipboardText = True
        Me.txtResc2.TabIndex = 11
        '
        'txtResc1
        '
        Me.txtResc1.AllowNegativeNumbers = False
        Me.txtResc1.AssociateLabel = Nothing
        Me.txtResc1.AssociateLabelAutoSize = False
        Me.txtResc1.AssociateLabelHighlightOnFocus = False
        Me.txtResc1.AssociateLabelPadding = 0
        Me.txtResc1.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtResc1.AssociateLabelText = Nothing
        Me.txtResc1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtResc1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtResc1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtResc1.ChangeBackColorOnFocus = True
        Me.txtResc1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtResc1.Editable = True
        Me.txtResc1.EnforceLowerCase = False
        Me.txtResc1.EnforceNormalCase = False
        Me.txtResc1.EnforceUpperCase = False
        Me.txtResc1.HasAssociateLabel = False
        Me.txtResc1.Location = New System.Drawing.Point(296, 87)
        Me.txtResc1.MaxLength = 4
        Me.txtResc1.MoneyPrecision = 2
        Me.txtResc1.Name = "txtResc1"
        Me.txtResc1.Size = New System.Drawing.Size(34, 20)
        Me.txtResc1.StripTabsAndNewlinesFromClipboardText = True
        Me.txtResc1.StripTabsFromClipboardText = True
        Me.txtResc1.TabIndex = 10
        '
        'TeltanorLabel9
        '
        Me.TeltanorLabel9.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel9.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel9.Location = New System.Drawing.Point(143, 90)
        Me.TeltanorLabel9.Name = "TeltanorLabel9"
        Me.TeltanorLabel9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.Size = New System.Drawing.Size(147, 13)
        Me.TeltanorLabel9.TabIndex = 461
        Me.TeltanorLabel9.Text = "Resources:"
        Me.TeltanorLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel9.WillDrawBorder = True
        '
        'txtRC10
        '
        Me.txtRC10.AllowNegativeNumbers = False
        Me.txtRC10.AssociateLabel = Nothing
        Me.txtRC10.AssociateLabelAutoSize = False
        Me.txtRC10.AssociateLabelHighlightOnFocus = False
        Me.txtRC10.AssociateLabelPadding = 0
        Me.txtRC10.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtRC10.AssociateLabelText = Nothing
        Me.txtRC10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRC10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRC10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRC10.ChangeBackColorOnFocus = True
        Me.txtRC10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtRC10.Editable = True
        Me.txtRC10.EnforceLowerCase = False
        Me.txtRC10.EnforceNormalCase = False
        Me.txtRC10.EnforceUpperCase = False
        Me.txtRC10.HasAssociateLabel = False
        Me.txtRC10.Location = New System.Drawing.Point(656, 61)
        Me.txtRC10.MaxLength = 3
        Me.txtRC10.MoneyPrecision = 2
        Me.txtRC10.Name = "txtRC10"
        Me.txtRC10.Size = New System.Drawing.Size(34, 20)
        Me.txtRC10.StripTabsAndNewlinesFromClipboardText = True
        Me.txtRC10.StripTabsFromClipboardText = True
        Me.txtRC10.TabIndex = 9
        '
        'txtRC9
        '
        Me.txtRC9.AllowNegativeNumbers = False
        Me.txtRC9.AssociateLabel = Nothing
        Me.txtRC9.AssociateLabelAutoSize = False
        Me.txtRC9.AssociateLabelHighlightOnFocus = False
        Me.txtRC9.AssociateLabelPadding = 0
        Me.txtRC9.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtRC9.AssociateLabelText = Nothing
        Me.txtRC9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRC9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRC9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRC9.ChangeBackColorOnFocus = True
        Me.txtRC9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtRC9.Editable = True
        Me.txtRC9.EnforceLowerCase = False
        Me.txtRC9.EnforceNormalCase = False
        Me.txtRC9.EnforceUpperCase = False
        Me.txtRC9.HasAssociateLabel = False
        Me.txtRC9.Location = New System.Drawing.Point(616, 61)
        Me.txtRC9.MaxLength = 3
        Me.txtRC9.MoneyPrecision = 2
        Me.txtRC9.Name = "txtRC9"
        Me.txtRC9.Size = New System.Drawing.Size(34, 20)
        Me.txtRC9.StripTabsAndNewlinesFromClipboardText = True
        Me.txtRC9.StripTabsFromClipboardText = True
        Me.txtRC9.TabIndex = 8
        '
        'txtRC8
        '
        Me.txtRC8.AllowNegativeNumbers = False
        Me.txtRC8.AssociateLabel = Nothing
        Me.txtRC8.AssociateLabelAutoSize = False
        Me.txtRC8.AssociateLabelHighlightOnFocus = False
        Me.txtRC8.AssociateLabelPadding = 0
        Me.txtRC8.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtRC8.AssociateLabelText = Nothing
        Me.txtRC8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRC8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRC8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRC8.ChangeBackColorOnFocus = True
        Me.txtRC8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtRC8.Editable = True
        Me.txtRC8.EnforceLowerCase = False
        Me.txtRC8.EnforceNormalCase = False
        Me.txtRC8.EnforceUpperCase = False
        Me.txtRC8.HasAssociateLabel = False
        Me.txtRC8.Location = New System.Drawing.Point(576, 61)
        Me.txtRC8.MaxLength = 3
        Me.txtRC8.MoneyPrecision = 2
        Me.txtRC8.Name = "txtRC8"
        Me.txtRC8.Size = New System.Drawing.Size(34, 20)
        Me.txtRC8.StripTabsAndNewlinesFromClipboardText = True
        Me.txtRC8.StripTabsFromClipboardText = True
        Me.txtRC8.TabIndex = 7
        '
        'txtRC7
        '
        Me.txtRC7.AllowNegativeNumbers = False
        Me.txtRC7.AssociateLabel = Nothing
        Me.txtRC7.AssociateLabelAutoSize = False
        Me.txtRC7.AssociateLabelHighlightOnFocus = False
        Me.txtRC7.AssociateLabelPadding = 0
        Me.txtRC7.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtRC7.AssociateLabelText = Nothing
        Me.txtRC7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRC7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRC7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRC7.ChangeBackColorOnFocus = True
        Me.txtRC7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtRC7.Editable = True
        Me.txtRC7.EnforceLowerCase = False
        Me.txtRC7.EnforceNormalCase = False
        Me.txtRC7.EnforceUpperCase = False
        Me.txtRC7.HasAssociateLabel = False
        Me.txtRC7.Location = New System.Drawing.Point(536, 61)
        Me.txtRC7.MaxLength = 3
        Me.txtRC7.MoneyPrecision = 2
        Me.txtRC7.Name = "txtRC7"
        Me.txtRC7.Size = New System.Drawing.Size(34, 20)
        Me.txtRC7.StripTabsAndNewlinesFromClipboardText = True
        Me.txtRC7.StripTabsFromClipboardText = True
        Me.txtRC7.TabIndex = 6
        '
        'txtRC6
        '
        Me.txtRC6.AllowNegativeNumbers = False
        Me.txtRC6.AssociateLabel = Nothing
        Me.txtRC6.AssociateLabelAutoSize = False
        Me.txtRC6.AssociateLabelHighlightOnFocus = False
        Me.txtRC6.AssociateLabelPadding = 0
        Me.txtRC6.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtRC6.AssociateLabelText = Nothing
        Me.txtRC6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRC6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRC6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRC6.ChangeBackColorOnFocus = True
        Me.txtRC6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtRC6.Editable = True
        Me.txtRC6.EnforceLowerCase = False
        Me.txtRC6.EnforceNormalCase = False
        Me.txtRC6.EnforceUpperCase = False
        Me.txtRC6.HasAssociateLabel = False
        Me.txtRC6.Location = New System.Drawing.Point(496, 61)
        Me.txtRC6.MaxLength = 3
        Me.txtRC6.MoneyPrecision = 2
        Me.txtRC6.Name = "txtRC6"
        Me.txtRC6.Size = New System.Drawing.Size(34, 20)
        Me.txtRC6.StripTabsAndNewlinesFromClipboardText = True
        Me.txtRC6.StripTabsFromClipboardText = True
        Me.txtRC6.TabIndex = 5
        '
        'txtRC5
        '
        Me.txtRC5.AllowNegativeNumbers = False
        Me.txtRC5.AssociateLabel = Nothing
        Me.txtRC5.AssociateLabelAutoSize = False
        Me.txtRC5.AssociateLabelHighlightOnFocus = False
        Me.txtRC5.AssociateLabelPadding = 0
        Me.txtRC5.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtRC5.AssociateLabelText = Nothing
        Me.txtRC5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRC5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRC5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRC5.ChangeBackColorOnFocus = True
        Me.txtRC5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtRC5.Editable = True
        Me.txtRC5.EnforceLowerCase = False
        Me.txtRC5.EnforceNormalCase = False
        Me.txtRC5.EnforceUpperCase = False
        Me.txtRC5.HasAssociateLabel = False
        Me.txtRC5.Location = New System.Drawing.Point(456, 61)
        Me.txtRC5.MaxLength = 3
        Me.txtRC5.MoneyPrecision = 2
        Me.txtRC5.Name = "txtRC5"
        Me.txtRC5.Size = New System.Drawing.Size(34, 20)
        Me.txtRC5.StripTabsAndNewlinesFromClipboardText = True
        Me.txtRC5.StripTabsFromClipboardText = True
        Me.txtRC5.TabIndex = 4
        '
        'txtRC4
        '
        Me.txtRC4.AllowNegativeNumbers = False
        Me.txtRC4.AssociateLabel = Nothing
        Me.txtRC4.AssociateLabelAutoSize = False
        Me.txtRC4.AssociateLabelHighlightOnFocus = False
        Me.txtRC4.AssociateLabelPadding = 0
        Me.txtRC4.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtRC4.AssociateLabelText = Nothing
        Me.txtRC4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRC4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRC4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRC4.ChangeBackColorOnFocus = True
        Me.txtRC4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtRC4.Editable = True
        Me.txtRC4.EnforceLowerCase = False
        Me.txtRC4.EnforceNormalCase = False
        Me.txtRC4.EnforceUpperCase = False
        Me.txtRC4.HasAssociateLabel = False
        Me.txtRC4.Location = New System.Drawing.Point(416, 61)
        Me.txtRC4.MaxLength = 3
        Me.txtRC4.MoneyPrecision = 2
        Me.txtRC4.Name = "txtRC4"
        Me.txtRC4.Size = New System.Drawing.Size(34, 20)
        Me.txtRC4.StripTabsAndNewlinesFromClipboardText = True
        Me.txtRC4.StripTabsFromClipboardText = True
        Me.txtRC4.TabIndex = 3
        '
        'txtRC3
        '
        Me.txtRC3.AllowNegativeNumbers = False
        Me.txtRC3.AssociateLabel = Nothing
        Me.txtRC3.AssociateLabelAutoSize = False
        Me.txtRC3.AssociateLabelHighlightOnFocus = False
        Me.txtRC3.AssociateLabelPadding = 0
        Me.txtRC3.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtRC3.AssociateLabelText = Nothing
        Me.txtRC3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRC3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRC3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRC3.ChangeBackColorOnFocus = True
        Me.txtRC3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtRC3.Editable = True
        Me.txtRC3.EnforceLowerCase = False
        Me.txtRC3.EnforceNormalCase = False
        Me.txtRC3.EnforceUpperCase = False
        Me.txtRC3.HasAssociateLabel = False
        Me.txtRC3.Location = New System.Drawing.Point(376, 61)
        Me.txtRC3.MaxLength = 3
        Me.txtRC3.MoneyPrecision = 2
        Me.txtRC3.Name = "txtRC3"
        Me.txtRC3.Size = New System.Drawing.Size(34, 20)
        Me.txtRC3.StripTabsAndNewlinesFromClipboardText = True
        Me.txtRC3.StripTabsFromClipboardText = True
        Me.txtRC3.TabIndex = 2
        '
        'txtRC2
        '
        Me.txtRC2.AllowNegativeNumbers = False
        Me.txtRC2.AssociateLabel = Nothing
        Me.txtRC2.AssociateLabelAutoSize = False
        Me.txtRC2.AssociateLabelHighlightOnFocus = False
        Me.txtRC2.AssociateLabelPadding = 0
        Me.txtRC2.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtRC2.AssociateLabelText = Nothing
        Me.txtRC2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRC2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRC2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRC2.ChangeBackColorOnFocus = True
        Me.txtRC2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtRC2.Editable = True
        Me.txtRC2.EnforceLowerCase = False
        Me.txtRC2.EnforceNormalCase = False
        Me.txtRC2.EnforceUpperCase = False
        Me.txtRC2.HasAssociateLabel = False
        Me.txtRC2.Location = New System.Drawing.Point(336, 61)
        Me.txtRC2.MaxLength = 3
        Me.txtRC2.MoneyPrecision = 2
        Me.txtRC2.Name = "txtRC2"
        Me.txtRC2.Size = New System.Drawing.Size(34, 20)
        Me.txtRC2.StripTabsAndNewlinesFromClipboardText = True
        Me.txtRC2.StripTabsFromClipboardText = True
        Me.txtRC2.TabIndex = 1
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel8.Location = New System.Drawing.Point(143, 64)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(147, 13)
        Me.TeltanorLabel8.TabIndex = 451
        Me.TeltanorLabel8.Text = "Responsibility Codes:"
        Me.TeltanorLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel8.WillDrawBorder = True
        '
        'txtRC1
        '
        Me.txtRC1.AllowNegativeNumbers = False
        Me.txtRC1.AssociateLabel = Nothing
        Me.txtRC1.AssociateLabelAutoSize = False
        Me.txtRC1.AssociateLabelHighlightOnFocus = False
        Me.txtRC1.AssociateLabelPadding = 0
        Me.txtRC1.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtRC1.AssociateLabelText = Nothing
        Me.txtRC1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRC1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRC1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtRC1.ChangeBackColorOnFocus = True
        Me.txtRC1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtRC1.Editable = True
        Me.txtRC1.EnforceLowerCase = False
        Me.txtRC1.EnforceNormalCase = False
        Me.txtRC1.EnforceUpperCase = False
        Me.txtRC1.HasAssociateLabel = False
        Me.txtRC1.Location = New System.Drawing.Point(296, 61)
        Me.txtRC1.MaxLength = 3
        Me.txtRC1.MoneyPrecision = 2
        Me.txtRC1.Name = "txtRC1"
        Me.txtRC1.Size = New System.Drawing.Size(34, 20)
        Me.txtRC1.StripTabsAndNewlinesFromClipboardText = True
        Me.txtRC1.StripTabsFromClipboardText = True
        Me.txtRC1.TabIndex = 0
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel11.Location = New System.Drawing.Point(143, 142)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(147, 13)
        Me.TeltanorLabel11.TabIndex = 483
        Me.TeltanorLabel11.Text = "Categories:"
        Me.TeltanorLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel11.WillDrawBorder = True
        '
        'txtWaste5
        '
        Me.txtWaste5.AllowNegativeNumbers = False
        Me.txtWaste5.AssociateLabel = Nothing
        Me.txtWaste5.AssociateLabelAutoSize = False
        Me.txtWaste5.AssociateLabelHighlightOnFocus = False
        Me.txtWaste5.AssociateLabelPadding = 0
        Me.txtWaste5.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtWaste5.AssociateLabelText = Nothing
        Me.txtWaste5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtWaste5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtWaste5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtWaste5.ChangeBackColorOnFocus = True
        Me.txtWaste5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.OneNumericOnly
        Me.txtWaste5.Editable = True
        Me.txtWaste5.EnforceLowerCase = False
        Me.txtWaste5.EnforceNormalCase = False
        Me.txtWaste5.EnforceUpperCase = False
        Me.txtWaste5.HasAssociateLabel = False
        Me.txtWaste5.Location = New System.Drawing.Point(504, 162)
        Me.txtWaste5.MaxLength = 2
        Me.txtWaste5.MoneyPrecision = 2
        Me.txtWaste5.Name = "txtWaste5"
        Me.txtWaste5.Size = New System.Drawing.Size(30, 20)
        Me.txtWaste5.StripTabsAndNewlinesFromClipboardText = False
        Me.txtWaste5.StripTabsFromClipboardText = True
        Me.txtWaste5.TabIndex = 9
        '
        'txtWaste4
        '
        Me.txtWaste4.AllowNegativeNumbers = False
        Me.txtWaste4.AssociateLabel = Nothing
        Me.txtWaste4.AssociateLabelAutoSize = False
        Me.txtWaste4.AssociateLabelHighlightOnFocus = False
        Me.txtWaste4.AssociateLabelPadding = 0
        Me.txtWaste4.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtWaste4.AssociateLabelText = Nothing
        Me.txtWaste4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtWaste4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtWaste4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtWaste4.ChangeBackColorOnFocus = True
        Me.txtWaste4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.OneNumericOnly
        Me.txtWaste4.Editable = True
        Me.txtWaste4.EnforceLowerCase = False
        Me.txtWaste4.EnforceNormalCase = False
        Me.txtWaste4.EnforceUpperCase = False
        Me.txtWaste4.HasAssociateLabel = False
        Me.txtWaste4.Location = New System.Drawing.Point(468, 162)
        Me.txtWaste4.MaxLength = 2
        Me.txtWaste4.MoneyPrecision = 2
        Me.txtWaste4.Name = "txtWaste4"
        Me.txtWaste4.Size = New System.Drawing.Size(30, 20)
        Me.txtWaste4.StripTabsAndNewlinesFromClipboardText = False
        Me.txtWaste4.StripTabsFromClipboardText = True
        Me.txtWaste4.TabIndex = 8
        '
        'txtWaste3
        '
        Me.txtWaste3.AllowNegativeNumbers = False
        Me.txtWaste3.AssociateLabel = Nothing
        Me.txtWaste3.AssociateLabelAutoSize = False
        Me.txtWaste3.AssociateLabelHighlightOnFocus = False
        Me.txtWaste3.AssociateLabelPadding = 0
        Me.txtWaste3.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtWaste3.AssociateLabelText = Nothing
        Me.txtWaste3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtWaste3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtWaste3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtWaste3.ChangeBackColorOnFocus = True
        Me.txtWaste3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.OneNumericOnly
        Me.txtWaste3.Editable = True
        Me.txtWaste3.EnforceLowerCase = False
        Me.txtWaste3.EnforceNormalCase = False
        Me.txtWaste3.EnforceUpperCase = False
        Me.txtWaste3.HasAssociateLabel = False
        Me.txtWaste3.Location = New System.Drawing.Point(432, 162)
        Me.txtWaste3.MaxLength = 2
        Me.txtWaste3.MoneyPrecision = 2
        Me.txtWaste3.Name = "txtWaste3"
        Me.txtWaste3.Size = New System.Drawing.Size(30, 20)
        Me.txtWaste3.StripTabsAndNewlinesFromClipboardText = False
        Me.txtWaste3.StripTabsFromClipboardText = True
        Me.txtWaste3.TabIndex = 7
        '
        'txtWaste2
        '
        Me.txtWaste2.AllowNegativeNumbers = False
        Me.txtWaste2.AssociateLabel = Nothing
        Me.txtWaste2.AssociateLabelAutoSize = False
        Me.txtWaste2.AssociateLabelHighlightOnFocus = False
        Me.txtWaste2.AssociateLabelPadding = 0
        Me.txtWaste2.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtWaste2.AssociateLabelText = Nothing
        Me.txtWaste2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtWaste2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtWaste2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtWaste2.ChangeBackColorOnFocus = True
        Me.txtWaste2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.OneNumericOnly
        Me.txtWaste2.Editable = True
        Me.txtWaste2.EnforceLowerCase = False
        Me.txtWaste2.EnforceNormalCase = False
        Me.txtWaste2.EnforceUpperCase = False
        Me.txtWaste2.HasAssociateLabel = False
        Me.txtWaste2.Location = New System.Drawing.Point(396, 162)
        Me.txtWaste2.MaxLength = 2
        Me.txtWaste2.MoneyPrecision = 2
        Me.txtWaste2.Name = "txtWaste2"
        Me.txtWaste2.Size = New System.Drawing.Size(30, 20)
        Me.txtWaste2.StripTabsAndNewlinesFromClipboardText = False
        Me.txtWaste2.StripTabsFromClipboardText = True
        Me.txtWaste2.TabIndex = 6
        '
        'txtWaste1
        '
        Me.txtWaste1.AllowNegativeNumbers = False
        Me.txtWaste1.AssociateLabel = Nothing
        Me.txtWaste1.AssociateLabelAutoSize = False
        Me.txtWaste1.AssociateLabelHighlightOnFocus = False
        Me.txtWaste1.AssociateLabelPadding = 0
        Me.txtWaste1.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtWaste1.AssociateLabelText = Nothing
        Me.txtWaste1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtWaste1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtWaste1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtWaste1.ChangeBackColorOnFocus = True
        Me.txtWaste1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.OneNumericOnly
        Me.txtWaste1.Editable = True
        Me.txtWaste1.EnforceLowerCase = False
        Me.txtWaste1.EnforceNormalCase = False
        Me.txtWaste1.EnforceUpperCase = False
        Me.txtWaste1.HasAssociateLabel = False
        Me.txtWaste1.Location = New System.Drawing.Point(360, 162)
        Me.txtWaste1.MaxLength = 2
        Me.txtWaste1.MoneyPrecision = 2
        Me.txtWaste1.Name = "txtWaste1"
        Me.txtWaste1.Size = New System.Drawing.Size(30, 20)
        Me.txtWaste1.StripTabsAndNewlinesFromClipboardText = False
        Me.txtWaste1.StripTabsFromClipboardText = True
        Me.txtWaste1.TabIndex = 5
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel7.Location = New System.Drawing.Point(33, 162)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(321, 13)
        Me.TeltanorLabel7.TabIndex = 445
        Me.TeltanorLabel7.Text = "E-Waste:"
        Me.TeltanorLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'txtDisp
        '
        Me.txtDisp.AllowNegativeNumbers = False
        Me.txtDisp.AssociateLabel = Nothing
        Me.txtDisp.AssociateLabelAutoSize = False
        Me.txtDisp.AssociateLabelHighlightOnFocus = False
        Me.txtDisp.AssociateLabelPadding = 0
        Me.txtDisp.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtDisp.AssociateLabelText = Nothing
        Me.txtDisp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDisp.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDisp.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtDisp.ChangeBackColorOnFocus = True
        Me.txtDisp.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.OneNumericOnly
        Me.txtDisp.Editable = True
        Me.txtDisp.EnforceLowerCase = False
        Me.txtDisp.EnforceNormalCase = False
        Me.txtDisp.EnforceUpperCase = False
        Me.txtDisp.HasAssociateLabel = False
        Me.txtDisp.Location = New System.Drawing.Point(360, 136)
        Me.txtDisp.MaxLength = 2
        Me.txtDisp.MoneyPrecision = 2
        Me.txtDisp.Name = "txtDisp"
        Me.txtDisp.Size = New System.Drawing.Size(30, 20)
        Me.txtDisp.StripTabsAndNewlinesFromClipboardText = False
        Me.txtDisp.StripTabsFromClipboardText = True
        Me.txtDisp.TabIndex = 4
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel6.Location = New System.Drawing.Point(33, 136)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(321, 13)
        Me.TeltanorLabel6.TabIndex = 443
        Me.TeltanorLabel6.Text = "Categories to auto-get a Disposition of:"
        Me.TeltanorLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'txtEmail
        '
        Me.txtEmail.AllowNegativeNumbers = False
        Me.txtEmail.AssociateLabel = Nothing
        Me.txtEmail.AssociateLabelAutoSize = False
        Me.txtEmail.AssociateLabelHighlightOnFocus = False
        Me.txtEmail.AssociateLabelPadding = 0
        Me.txtEmail.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtEmail.AssociateLabelText = Nothing
        Me.txtEmail.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEmail.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEmail.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtEmail.ChangeBackColorOnFocus = True
        Me.txtEmail.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.MultipleAlphaAndNumeric
        Me.txtEmail.Editable = True
        Me.txtEmail.EnforceLowerCase = False
        Me.txtEmail.EnforceNormalCase = False
        Me.txtEmail.EnforceUpperCase = False
        Me.txtEmail.HasAssociateLabel = False
        Me.txtEmail.Location = New System.Drawing.Point(360, 110)
        Me.txtEmail.MaxLength = 60
        Me.txtEmail.MoneyPrecision = 2
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(348, 20)
        Me.txtEmail.StripTabsAndNewlinesFromClipboardText = False
        Me.txtEmail.StripTabsFromClipboardText = True
        Me.txtEmail.TabIndex = 3
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel5.Location = New System.Drawing.Point(33, 110)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(321, 13)
        Me.TeltanorLabel5.TabIndex = 442
        Me.TeltanorLabel5.Text = "Email (If blank no email will be sent):"
        Me.TeltanorLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'txtAmt
        '
        Me.txtAmt.AllowNegativeNumbers = False
        Me.txtAmt.AssociateLabel = Nothing
        Me.txtAmt.AssociateLabelAutoSize = False
        Me.txtAmt.AssociateLabelHighlightOnFocus = False
        Me.txtAmt.AssociateLabelPadding = 0
        Me.txtAmt.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtAmt.AssociateLabelText = Nothing
        Me.txtAmt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtAmt.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtAmt.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtAmt.ChangeBackColorOnFocus = True
        Me.txtAmt.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.OneNumericOnly
        Me.txtAmt.Editable = True
        Me.txtAmt.EnforceLowerCase = False
        Me.txtAmt.EnforceNormalCase = False
        Me.txtAmt.EnforceUpperCase = False
        Me.txtAmt.HasAssociateLabel = False
        Me.txtAmt.Location = New System.Drawing.Point(360, 57)
        Me.txtAmt.MaxLength = 7
        Me.txtAmt.MoneyPrecision = 2
        Me.txtAmt.Name = "txtAmt"
        Me.txtAmt.Size = New System.Drawing.Size(60, 20)
        Me.txtAmt.StripTabsAndNewlinesFromClipboardText = False
        Me.txtAmt.StripTabsFromClipboardText = True
        Me.txtAmt.TabIndex = 1
        '
        'cboUpdate
        '
        Me.cboUpdate.AssociateLabel = Nothing
        Me.cboUpdate.AssociateLabelAutoSize = False
        Me.cboUpdate.AssociateLabelHighlightOnFocus = False
        Me.cboUpdate.AssociateLabelPadding = 0
        Me.cboUpdate.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.cboUpdate.AssociateLabelText = Nothing
        Me.cboUpdate.BackColor = System.Drawing.Color.White
        Me.cboUpdate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboUpdate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUpdate.Editable = True
        Me.cboUpdate.FormattingEnabled = True
        Me.cboUpdate.GrowOnGotFocus = False
        Me.cboUpdate.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Neither
        Me.cboUpdate.HasAssociateLabel = False
        Me.cboUpdate.IsMasterFile = False
        Me.cboUpdate.Location = New System.Drawing.Point(360, 83)
        Me.cboUpdate.Name = "cboUpdate"
        Me.cboUpdate.Size = New System.Drawing.Size(129, 21)
        Me.cboUpdate.TabIndex = 2
        '
        'txtAge
        '
        Me.txtAge.AllowNegativeNumbers = False
        Me.txtAge.AssociateLabel = Nothing
        Me.txtAge.AssociateLabelAutoSize = False
        Me.txtAge.AssociateLabelHighlightOnFocus = False
        Me.txtAge.AssociateLabelPadding = 0
        Me.txtAge.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.txtAge.AssociateLabelText = Nothing
        Me.txtAge.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtAge.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtAge.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtAge.ChangeBackColorOnFocus = True
        Me.txtAge.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.OneNumericOnly
        Me.txtAge.Editable = True
        Me.txtAge.EnforceLowerCase = False
        Me.txtAge.EnforceNormalCase = False
        Me.txtAge.EnforceUpperCase = False
        Me.txtAge.HasAssociateLabel = False
        Me.txtAge.Location = New System.Drawing.Point(360, 31)
        Me.txtAge.MaxLength = 2
        Me.txtAge.MoneyPrecision = 2
        Me.txtAge.Name = "txtAge"
        Me.txtAge.Size = New System.Drawing.Size(30, 20)
        Me.txtAge.StripTabsAndNewlinesFromClipboardText = False
        Me.txtAge.StripTabsFromClipboardText = True
        Me.txtAge.TabIndex = 0
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel4.Location = New System.Drawing.Point(33, 83)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(321, 13)
        Me.TeltanorLabel4.TabIndex = 440
        Me.TeltanorLabel4.Text = "Update Records:"
        Me.TeltanorLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel3.Location = New System.Drawing.Point(33, 57)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(321, 13)
        Me.TeltanorLabel3.TabIndex = 439
        Me.TeltanorLabel3.Text = "Fixed Assets Amount Cutoff:"
        Me.TeltanorLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel2.Location = New System.Drawing.Point(396, 31)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(134, 13)
        Me.TeltanorLabel2.TabIndex = 438
        Me.TeltanorLabel2.Text = "years old to inactivate"
        Me.TeltanorLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel1.Location = New System.Drawing.Point(33, 31)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(321, 13)
        Me.TeltanorLabel1.TabIndex = 437
        Me.TeltanorLabel1.Text = "Fixed Assets must be more than"
        Me.TeltanorLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'ucFAS500
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucFAS500"
        Me.Size = New System.Drawing.Size(903, 480)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtRC1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents cboUpdate As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents txtAge As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtAmt As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents txtEmail As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDisp As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents txtWaste5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtWaste4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtWaste3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtWaste2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtWaste1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents txtRC10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtRC9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtRC8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtRC7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtRC6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtRC5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtRC4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtRC3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtRC2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel8 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents txtResc10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtResc9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtResc8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtResc7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtResc6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtResc5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtResc4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtResc3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtResc2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtResc1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel9 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents txtSite10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtSite9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtSite8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtSite7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtSite6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtSite5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtSite4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtSite3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtSite2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtSite1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel10 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents txtCat10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtCat9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtCat8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtCat7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtCat6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtCat5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtCat4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtCat3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtCat2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtCat1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel11 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
