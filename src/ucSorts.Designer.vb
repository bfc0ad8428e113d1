<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSorts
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
        Me.qcbBreak = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblBreak = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.qbttnSorts = New System.Windows.Forms.Button()
        Me.qtxtSort03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSort04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSort05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSort06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSort07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSort08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSort09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSort10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSort11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSort12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSort13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSort14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSort15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSort16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.qcboRollup16 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboRollup15 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboRollup14 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboRollup13 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboRollup12 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboRollup11 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboRollup10 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboRollup09 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboRollup08 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboRollup07 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboRollup06 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboRollup05 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboRollup04 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboRollup03 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboRollup02 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboRollup01 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblRollup = New System.Windows.Forms.Label()
        Me.qtxtSort02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSort01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'qcbBreak
        '
        Me.qcbBreak.AssociateLabel = Nothing
        Me.qcbBreak.AssociateLabelAutoSize = False
        Me.qcbBreak.AssociateLabelHighlightOnFocus = False
        Me.qcbBreak.AssociateLabelPadding = 0
        Me.qcbBreak.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qcbBreak.AssociateLabelText = Nothing
        Me.qcbBreak.BackColor = System.Drawing.Color.White
        Me.qcbBreak.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcbBreak.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcbBreak.Editable = True
        Me.qcbBreak.FormattingEnabled = True
        Me.qcbBreak.GrowOnGotFocus = False
        Me.qcbBreak.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcbBreak.HasAssociateLabel = False
        Me.qcbBreak.IsMasterFile = False
        Me.qcbBreak.Location = New System.Drawing.Point(334, 32)
        Me.qcbBreak.Name = "qcbBreak"
        Me.qcbBreak.Size = New System.Drawing.Size(147, 21)
        Me.qcbBreak.TabIndex = 18
        '
        'lblBreak
        '
        Me.lblBreak.AutoSize = True
        Me.lblBreak.Location = New System.Drawing.Point(366, 12)
        Me.lblBreak.Name = "lblBreak"
        Me.lblBreak.Size = New System.Drawing.Size(78, 13)
        Me.lblBreak.TabIndex = 224
        Me.lblBreak.Text = "-- Break Field --"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(108, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 13)
        Me.Label2.TabIndex = 222
        Me.Label2.Text = "-- Sort Sequence --"
        '
        'qbttnSorts
        '
        Me.qbttnSorts.Location = New System.Drawing.Point(55, 32)
        Me.qbttnSorts.Name = "qbttnSorts"
        Me.qbttnSorts.Size = New System.Drawing.Size(26, 26)
        Me.qbttnSorts.TabIndex = 1
        Me.qbttnSorts.UseVisualStyleBackColor = True
        '
        'qtxtSort03
        '
        Me.qtxtSort03.AllowNegativeNumbers = False
        Me.qtxtSort03.AssociateLabel = Nothing
        Me.qtxtSort03.AssociateLabelAutoSize = False
        Me.qtxtSort03.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort03.AssociateLabelPadding = 0
        Me.qtxtSort03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qtxtSort03.AssociateLabelText = Nothing
        Me.qtxtSort03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort03.ChangeBackColorOnFocus = True
        Me.qtxtSort03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllAllowed
        Me.qtxtSort03.Editable = False
        Me.qtxtSort03.EnforceLowerCase = False
        Me.qtxtSort03.EnforceNormalCase = False
        Me.qtxtSort03.EnforceUpperCase = False
        Me.qtxtSort03.HasAssociateLabel = False
        Me.qtxtSort03.Location = New System.Drawing.Point(87, 72)
        Me.qtxtSort03.MaxLength = 2
        Me.qtxtSort03.MoneyPrecision = 2
        Me.qtxtSort03.Name = "qtxtSort03"
        Me.qtxtSort03.ReadOnly = True
        Me.qtxtSort03.Size = New System.Drawing.Size(139, 20)
        Me.qtxtSort03.TabIndex = 9
        Me.qtxtSort03.TabStop = False
        '
        'qtxtSort04
        '
        Me.qtxtSort04.AllowNegativeNumbers = False
        Me.qtxtSort04.AssociateLabel = Nothing
        Me.qtxtSort04.AssociateLabelAutoSize = False
        Me.qtxtSort04.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort04.AssociateLabelPadding = 0
        Me.qtxtSort04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qtxtSort04.AssociateLabelText = Nothing
        Me.qtxtSort04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort04.ChangeBackColorOnFocus = True
        Me.qtxtSort04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllAllowed
        Me.qtxtSort04.Editable = False
        Me.qtxtSort04.EnforceLowerCase = False
        Me.qtxtSort04.EnforceNormalCase = False
        Me.qtxtSort04.EnforceUpperCase = False
        Me.qtxtSort04.HasAssociateLabel = False
        Me.qtxtSort04.Location = New System.Drawing.Point(87, 92)
        Me.qtxtSort04.MaxLength = 2
        Me.qtxtSort04.MoneyPrecision = 2
        Me.qtxtSort04.Name = "qtxtSort04"
        Me.qtxtSort04.ReadOnly = True
        Me.qtxtSort04.Size = New System.Drawing.Size(139, 20)
        Me.qtxtSort04.TabIndex = 10
        Me.qtxtSort04.TabStop = False
        '
        'qtxtSort05
        '
        Me.qtxtSort05.AllowNegativeNumbers = False
        Me.qtxtSort05.AssociateLabel = Nothing
        Me.qtxtSort05.AssociateLabelAutoSize = False
        Me.qtxtSort05.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort05.AssociateLabelPadding = 0
        Me.qtxtSort05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qtxtSort05.AssociateLabelText = Nothing
        Me.qtxtSort05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort05.ChangeBackColorOnFocus = True
        Me.qtxtSort05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllAllowed
        Me.qtxtSort05.Editable = False
        Me.qtxtSort05.EnforceLowerCase = False
        Me.qtxtSort05.EnforceNormalCase = False
        Me.qtxtSort05.EnforceUpperCase = False
        Me.qtxtSort05.HasAssociateLabel = False
        Me.qtxtSort05.Location = New System.Drawing.Point(87, 112)
        Me.qtxtSort05.MaxLength = 2
        Me.qtxtSort05.MoneyPrecision = 2
        Me.qtxtSort05.Name = "qtxtSort05"
        Me.qtxtSort05.ReadOnly = True
        Me.qtxtSort05.Size = New System.Drawing.Size(139, 20)
        Me.qtxtSort05.TabIndex = 11
        Me.qtxtSort05.TabStop = False
        '
        'qtxtSort06
        '
        Me.qtxtSort06.AllowNegativeNumbers = False
        Me.qtxtSort06.AssociateLabel = Nothing
        Me.qtxtSort06.AssociateLabelAutoSize = False
        Me.qtxtSort06.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort06.AssociateLabelPadding = 0
        Me.qtxtSort06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qtxtSort06.AssociateLabelText = Nothing
        Me.qtxtSort06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort06.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort06.ChangeBackColorOnFocus = True
        Me.qtxtSort06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllAllowed
        Me.qtxtSort06.Editable = False
        Me.qtxtSort06.EnforceLowerCase = False
        Me.qtxtSort06.EnforceNormalCase = False
        Me.qtxtSort06.EnforceUpperCase = False
        Me.qtxtSort06.HasAssociateLabel = False
        Me.qtxtSort06.Location = New System.Drawing.Point(87, 132)
        Me.qtxtSort06.MaxLength = 2
        Me.qtxtSort06.MoneyPrecision = 2
        Me.qtxtSort06.Name = "qtxtSort06"
        Me.qtxtSort06.ReadOnly = True
        Me.qtxtSort06.Size = New System.Drawing.Size(139, 20)
        Me.qtxtSort06.TabIndex = 12
        Me.qtxtSort06.TabStop = False
        '
        'qtxtSort07
        '
        Me.qtxtSort07.AllowNegativeNumbers = False
        Me.qtxtSort07.AssociateLabel = Nothing
        Me.qtxtSort07.AssociateLabelAutoSize = False
        Me.qtxtSort07.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort07.AssociateLabelPadding = 0
        Me.qtxtSort07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qtxtSort07.AssociateLabelText = Nothing
        Me.qtxtSort07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort07.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort07.ChangeBackColorOnFocus = True
        Me.qtxtSort07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllAllowed
        Me.qtxtSort07.Editable = False
        Me.qtxtSort07.EnforceLowerCase = False
        Me.qtxtSort07.EnforceNormalCase = False
        Me.qtxtSort07.EnforceUpperCase = False
        Me.qtxtSort07.HasAssociateLabel = False
        Me.qtxtSort07.Location = New System.Drawing.Point(87, 152)
        Me.qtxtSort07.MaxLength = 2
        Me.qtxtSort07.MoneyPrecision = 2
        Me.qtxtSort07.Name = "qtxtSort07"
        Me.qtxtSort07.ReadOnly = True
        Me.qtxtSort07.Size = New System.Drawing.Size(139, 20)
        Me.qtxtSort07.TabIndex = 13
        Me.qtxtSort07.TabStop = False
        '
        'qtxtSort08
        '
        Me.qtxtSort08.AllowNegativeNumbers = False
        Me.qtxtSort08.AssociateLabel = Nothing
        Me.qtxtSort08.AssociateLabelAutoSize = False
        Me.qtxtSort08.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort08.AssociateLabelPadding = 0
        Me.qtxtSort08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qtxtSort08.AssociateLabelText = Nothing
        Me.qtxtSort08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort08.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort08.ChangeBackColorOnFocus = True
        Me.qtxtSort08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllAllowed
        Me.qtxtSort08.Editable = False
        Me.qtxtSort08.EnforceLowerCase = False
        Me.qtxtSort08.EnforceNormalCase = False
        Me.qtxtSort08.EnforceUpperCase = False
        Me.qtxtSort08.HasAssociateLabel = False
        Me.qtxtSort08.Location = New System.Drawing.Point(87, 172)
        Me.qtxtSort08.MaxLength = 2
        Me.qtxtSort08.MoneyPrecision = 2
        Me.qtxtSort08.Name = "qtxtSort08"
        Me.qtxtSort08.ReadOnly = True
        Me.qtxtSort08.Size = New System.Drawing.Size(139, 20)
        Me.qtxtSort08.TabIndex = 14
        Me.qtxtSort08.TabStop = False
        '
        'qtxtSort09
        '
        Me.qtxtSort09.AllowNegativeNumbers = False
        Me.qtxtSort09.AssociateLabel = Nothing
        Me.qtxtSort09.AssociateLabelAutoSize = False
        Me.qtxtSort09.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort09.AssociateLabelPadding = 0
        Me.qtxtSort09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qtxtSort09.AssociateLabelText = Nothing
        Me.qtxtSort09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort09.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort09.ChangeBackColorOnFocus = True
        Me.qtxtSort09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllAllowed
        Me.qtxtSort09.Editable = False
        Me.qtxtSort09.EnforceLowerCase = False
        Me.qtxtSort09.EnforceNormalCase = False
        Me.qtxtSort09.EnforceUpperCase = False
        Me.qtxtSort09.HasAssociateLabel = False
        Me.qtxtSort09.Location = New System.Drawing.Point(87, 192)
        Me.qtxtSort09.MaxLength = 2
        Me.qtxtSort09.MoneyPrecision = 2
        Me.qtxtSort09.Name = "qtxtSort09"
        Me.qtxtSort09.ReadOnly = True
        Me.qtxtSort09.Size = New System.Drawing.Size(139, 20)
        Me.qtxtSort09.TabIndex = 15
        Me.qtxtSort09.TabStop = False
        '
        'qtxtSort10
        '
        Me.qtxtSort10.AllowNegativeNumbers = False
        Me.qtxtSort10.AssociateLabel = Nothing
        Me.qtxtSort10.AssociateLabelAutoSize = False
        Me.qtxtSort10.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort10.AssociateLabelPadding = 0
        Me.qtxtSort10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qtxtSort10.AssociateLabelText = Nothing
        Me.qtxtSort10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort10.ChangeBackColorOnFocus = True
        Me.qtxtSort10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllAllowed
        Me.qtxtSort10.Editable = False
        Me.qtxtSort10.EnforceLowerCase = False
        Me.qtxtSort10.EnforceNormalCase = False
        Me.qtxtSort10.EnforceUpperCase = False
        Me.qtxtSort10.HasAssociateLabel = False
        Me.qtxtSort10.Location = New System.Drawing.Point(87, 212)
        Me.qtxtSort10.MaxLength = 2
        Me.qtxtSort10.MoneyPrecision = 2
        Me.qtxtSort10.Name = "qtxtSort10"
        Me.qtxtSort10.ReadOnly = True
        Me.qtxtSort10.Size = New System.Drawing.Size(139, 20)
        Me.qtxtSort10.TabIndex = 16
        Me.qtxtSort10.TabStop = False
        '
        'qtxtSort11
        '
        Me.qtxtSort11.AllowNegativeNumbers = False
        Me.qtxtSort11.AssociateLabel = Nothing
        Me.qtxtSort11.AssociateLabelAutoSize = False
        Me.qtxtSort11.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort11.AssociateLabelPadding = 0
        Me.qtxtSort11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qtxtSort11.AssociateLabelText = Nothing
        Me.qtxtSort11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort11.ChangeBackColorOnFocus = True
        Me.qtxtSort11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllAllowed
        Me.qtxtSort11.Editable = False
        Me.qtxtSort11.EnforceLowerCase = False
        Me.qtxtSort11.EnforceNormalCase = False
        Me.qtxtSort11.EnforceUpperCase = False
        Me.qtxtSort11.HasAssociateLabel = False
        Me.qtxtSort11.Location = New System.Drawing.Point(87, 232)
        Me.qtxtSort11.MaxLength = 2
        Me.qtxtSort11.MoneyPrecision = 2
        Me.qtxtSort11.Name = "qtxtSort11"
        Me.qtxtSort11.ReadOnly = True
        Me.qtxtSort11.Size = New System.Drawing.Size(139, 20)
        Me.qtxtSort11.TabIndex = 17
        Me.qtxtSort11.TabStop = False
        '
        'qtxtSort12
        '
        Me.qtxtSort12.AllowNegativeNumbers = False
        Me.qtxtSort12.AssociateLabel = Nothing
        Me.qtxtSort12.AssociateLabelAutoSize = False
        Me.qtxtSort12.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort12.AssociateLabelPadding = 0
        Me.qtxtSort12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qtxtSort12.AssociateLabelText = Nothing
        Me.qtxtSort12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort12.ChangeBackColorOnFocus = True
        Me.qtxtSort12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllAllowed
        Me.qtxtSort12.Editable = False
        Me.qtxtSort12.EnforceLowerCase = False
        Me.qtxtSort12.EnforceNormalCase = False
        Me.qtxtSort12.EnforceUpperCase = False
        Me.qtxtSort12.HasAssociateLabel = False
        Me.qtxtSort12.Location = New System.Drawing.Point(87, 252)
        Me.qtxtSort12.MaxLength = 2
        Me.qtxtSort12.MoneyPrecision = 2
        Me.qtxtSort12.Name = "qtxtSort12"
        Me.qtxtSort12.ReadOnly = True
        Me.qtxtSort12.Size = New System.Drawing.Size(139, 20)
        Me.qtxtSort12.TabIndex = 18
        Me.qtxtSort12.TabStop = False
        '
        'qtxtSort13
        '
        Me.qtxtSort13.AllowNegativeNumbers = False
        Me.qtxtSort13.AssociateLabel = Nothing
        Me.qtxtSort13.AssociateLabelAutoSize = False
        Me.qtxtSort13.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort13.AssociateLabelPadding = 0
        Me.qtxtSort13.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qtxtSort13.AssociateLabelText = Nothing
        Me.qtxtSort13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort13.ChangeBackColorOnFocus = True
        Me.qtxtSort13.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllAllowed
        Me.qtxtSort13.Editable = False
        Me.qtxtSort13.EnforceLowerCase = False
        Me.qtxtSort13.EnforceNormalCase = False
        Me.qtxtSort13.EnforceUpperCase = False
        Me.qtxtSort13.HasAssociateLabel = False
        Me.qtxtSort13.Location = New System.Drawing.Point(87, 272)
        Me.qtxtSort13.MaxLength = 2
        Me.qtxtSort13.MoneyPrecision = 2
        Me.qtxtSort13.Name = "qtxtSort13"
        Me.qtxtSort13.ReadOnly = True
        Me.qtxtSort13.Size = New System.Drawing.Size(139, 20)
        Me.qtxtSort13.TabIndex = 19
        Me.qtxtSort13.TabStop = False
        '
        'qtxtSort14
        '
        Me.qtxtSort14.AllowNegativeNumbers = False
        Me.qtxtSort14.AssociateLabel = Nothing
        Me.qtxtSort14.AssociateLabelAutoSize = False
        Me.qtxtSort14.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort14.AssociateLabelPadding = 0
        Me.qtxtSort14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qtxtSort14.AssociateLabelText = Nothing
        Me.qtxtSort14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort14.ChangeBackColorOnFocus = True
        Me.qtxtSort14.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllAllowed
        Me.qtxtSort14.Editable = False
        Me.qtxtSort14.EnforceLowerCase = False
        Me.qtxtSort14.EnforceNormalCase = False
        Me.qtxtSort14.EnforceUpperCase = False
        Me.qtxtSort14.HasAssociateLabel = False
        Me.qtxtSort14.Location = New System.Drawing.Point(87, 292)
        Me.qtxtSort14.MaxLength = 2
        Me.qtxtSort14.MoneyPrecision = 2
        Me.qtxtSort14.Name = "qtxtSort14"
        Me.qtxtSort14.ReadOnly = True
        Me.qtxtSort14.Size = New System.Drawing.Size(139, 20)
        Me.qtxtSort14.TabIndex = 20
        Me.qtxtSort14.TabStop = False
        '
        'qtxtSort15
        '
        Me.qtxtSort15.AllowNegativeNumbers = False
        Me.qtxtSort15.AssociateLabel = Nothing
        Me.qtxtSort15.AssociateLabelAutoSize = False
        Me.qtxtSort15.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort15.AssociateLabelPadding = 0
        Me.qtxtSort15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qtxtSort15.AssociateLabelText = Nothing
        Me.qtxtSort15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort15.ChangeBackColorOnFocus = True
        Me.qtxtSort15.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllAllowed
        Me.qtxtSort15.Editable = False
        Me.qtxtSort15.EnforceLowerCase = False
        Me.qtxtSort15.EnforceNormalCase = False
        Me.qtxtSort15.EnforceUpperCase = False
        Me.qtxtSort15.HasAssociateLabel = False
        Me.qtxtSort15.Location = New System.Drawing.Point(87, 312)
        Me.qtxtSort15.MaxLength = 2
        Me.qtxtSort15.MoneyPrecision = 2
        Me.qtxtSort15.Name = "qtxtSort15"
        Me.qtxtSort15.ReadOnly = True
        Me.qtxtSort15.Size = New System.Drawing.Size(139, 20)
        Me.qtxtSort15.TabIndex = 21
        Me.qtxtSort15.TabStop = False
        '
        'qtxtSort16
        '
        Me.qtxtSort16.AllowNegativeNumbers = False
        Me.qtxtSort16.AssociateLabel = Nothing
        Me.qtxtSort16.AssociateLabelAutoSize = False
        Me.qtxtSort16.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort16.AssociateLabelPadding = 0
        Me.qtxtSort16.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qtxtSort16.AssociateLabelText = Nothing
        Me.qtxtSort16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort16.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort16.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort16.ChangeBackColorOnFocus = True
        Me.qtxtSort16.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllAllowed
        Me.qtxtSort16.Editable = False
        Me.qtxtSort16.EnforceLowerCase = False
        Me.qtxtSort16.EnforceNormalCase = False
        Me.qtxtSort16.EnforceUpperCase = False
        Me.qtxtSort16.HasAssociateLabel = False
        Me.qtxtSort16.Location = New System.Drawing.Point(87, 332)
        Me.qtxtSort16.MaxLength = 2
        Me.qtxtSort16.MoneyPrecision = 2
        Me.qtxtSort16.Name = "qtxtSort16"
        Me.qtxtSort16.ReadOnly = True
        Me.qtxtSort16.Size = New System.Drawing.Size(139, 20)
        Me.qtxtSort16.TabIndex = 22
        Me.qtxtSort16.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.qcboRollup16)
        Me.GroupBox1.Controls.Add(Me.qcboRollup15)
        Me.GroupBox1.Controls.Add(Me.qcboRollup14)
        Me.GroupBox1.Controls.Add(Me.qcboRollup13)
        Me.GroupBox1.Controls.Add(Me.qcboRollup12)
        Me.GroupBox1.Controls.Add(Me.qcboRollup11)
        Me.GroupBox1.Controls.Add(Me.qcboRollup10)
        Me.GroupBox1.Controls.Add(Me.qcboRollup09)
        Me.GroupBox1.Controls.Add(Me.qcboRollup08)
        Me.GroupBox1.Controls.Add(Me.qcboRollup07)
        Me.GroupBox1.Controls.Add(Me.qcboRollup06)
        Me.GroupBox1.Controls.Add(Me.qcboRollup05)
        Me.GroupBox1.Controls.Add(Me.qcboRollup04)
        Me.GroupBox1.Controls.Add(Me.qcboRollup03)
        Me.GroupBox1.Controls.Add(Me.qcboRollup02)
        Me.GroupBox1.Controls.Add(Me.qcboRollup01)
        Me.GroupBox1.Controls.Add(Me.lblRollup)
        Me.GroupBox1.Controls.Add(Me.qcbBreak)
        Me.GroupBox1.Controls.Add(Me.lblBreak)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.qbttnSorts)
        Me.GroupBox1.Controls.Add(Me.qtxtSort03)
        Me.GroupBox1.Controls.Add(Me.qtxtSort04)
        Me.GroupBox1.Controls.Add(Me.qtxtSort05)
        Me.GroupBox1.Controls.Add(Me.qtxtSort06)
        Me.GroupBox1.Controls.Add(Me.qtxtSort07)
        Me.GroupBox1.Controls.Add(Me.qtxtSort08)
        Me.GroupBox1.Controls.Add(Me.qtxtSort09)
        Me.GroupBox1.Controls.Add(Me.qtxtSort10)
        Me.GroupBox1.Controls.Add(Me.qtxtSort11)
        Me.GroupBox1.Controls.Add(Me.qtxtSort12)
        Me.GroupBox1.Controls.Add(Me.qtxtSort13)
        Me.GroupBox1.Controls.Add(Me.qtxtSort14)
        Me.GroupBox1.Controls.Add(Me.qtxtSort15)
        Me.GroupBox1.Controls.Add(Me.qtxtSort16)
        Me.GroupBox1.Controls.Add(Me.qtxtSort02)
        Me.GroupBox1.Controls.Add(Me.qtxtSort01)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(631, 361)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        '
        'qcboRollup16
        '
        Me.qcboRollup16.AssociateLabel = Nothing
        Me.qcboRollup16.AssociateLabelAutoSize = False
        Me.qcboRollup16.AssociateLabelHighlightOnFocus = False
        Me.qcboRollup16.AssociateLabelPadding = 0
        Me.qcboRollup16.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qcboRollup16.AssociateLabelText = Nothing
        Me.qcboRollup16.BackColor = System.Drawing.Color.White
        Me.qcboRollup16.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboRollup16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboRollup16.Editable = True
        Me.qcboRollup16.Enabled = False
        Me.qcboRollup16.FormattingEnabled = True
        Me.qcboRollup16.GrowOnGotFocus = False
        Me.qcboRollup16.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcboRollup16.HasAssociateLabel = False
        Me.qcboRollup16.IsMasterFile = False
        Me.qcboRollup16.Location = New System.Drawing.Point(260, 332)
        Me.qcboRollup16.Name = "qcboRollup16"
        Me.qcboRollup16.Size = New System.Drawing.Size(44, 21)
        Me.qcboRollup16.TabIndex = 241
        '
        'qcboRollup15
        '
        Me.qcboRollup15.AssociateLabel = Nothing
        Me.qcboRollup15.AssociateLabelAutoSize = False
        Me.qcboRollup15.AssociateLabelHighlightOnFocus = False
        Me.qcboRollup15.AssociateLabelPadding = 0
        Me.qcboRollup15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qcboRollup15.AssociateLabelText = Nothing
        Me.qcboRollup15.BackColor = System.Drawing.Color.White
        Me.qcboRollup15.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboRollup15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboRollup15.Editable = True
        Me.qcboRollup15.Enabled = False
        Me.qcboRollup15.FormattingEnabled = True
        Me.qcboRollup15.GrowOnGotFocus = False
        Me.qcboRollup15.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcboRollup15.HasAssociateLabel = False
        Me.qcboRollup15.IsMasterFile = False
        Me.qcboRollup15.Location = New System.Drawing.Point(260, 312)
        Me.qcboRollup15.Name = "qcboRollup15"
        Me.qcboRollup15.Size = New System.Drawing.Size(44, 21)
        Me.qcboRollup15.TabIndex = 240
        '
        'qcboRollup14
        '
        Me.qcboRollup14.AssociateLabel = Nothing
        Me.qcboRollup14.AssociateLabelAutoSize = False
        Me.qcboRollup14.AssociateLabelHighlightOnFocus = False
        Me.qcboRollup14.AssociateLabelPadding = 0
        Me.qcboRollup14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qcboRollup14.AssociateLabelText = Nothing
        Me.qcboRollup14.BackColor = System.Drawing.Color.White
        Me.qcboRollup14.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboRollup14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboRollup14.Editable = True
        Me.qcboRollup14.Enabled = False
        Me.qcboRollup14.FormattingEnabled = True
        Me.qcboRollup14.GrowOnGotFocus = False
        Me.qcboRollup14.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcboRollup14.HasAssociateLabel = False
        Me.qcboRollup14.IsMasterFile = False
        Me.qcboRollup14.Location = New System.Drawing.Point(260, 292)
        Me.qcboRollup14.Name = "qcboRollup14"
        Me.qcboRollup14.Size = New System.Drawing.Size(44, 21)
        Me.qcboRollup14.TabIndex = 239
        '
        'qcboRollup13
        '
        Me.qcboRollup13.AssociateLabel = Nothing
        Me.qcboRollup13.AssociateLabelAutoSize = False
        Me.qcboRollup13.AssociateLabelHighlightOnFocus = False
        Me.qcboRollup13.AssociateLabelPadding = 0
        Me.qcboRollup13.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qcboRollup13.AssociateLabelText = Nothing
        Me.qcboRollup13.BackColor = System.Drawing.Color.White
        Me.qcboRollup13.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboRollup13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboRollup13.Editable = True
        Me.qcboRollup13.Enabled = False
        Me.qcboRollup13.FormattingEnabled = True
        Me.qcboRollup13.GrowOnGotFocus = False
        Me.qcboRollup13.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcboRollup13.HasAssociateLabel = False
        Me.qcboRollup13.IsMasterFile = False
        Me.qcboRollup13.Location = New System.Drawing.Point(260, 272)
        Me.qcboRollup13.Name = "qcboRollup13"
        Me.qcboRollup13.Size = New System.Drawing.Size(44, 21)
        Me.qcboRollup13.TabIndex = 238
        '
        'qcboRollup12
        '
        Me.qcboRollup12.AssociateLabel = Nothing
        Me.qcboRollup12.AssociateLabelAutoSize = False
        Me.qcboRollup12.AssociateLabelHighlightOnFocus = False
        Me.qcboRollup12.AssociateLabelPadding = 0
        Me.qcboRollup12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qcboRollup12.AssociateLabelText = Nothing
        Me.qcboRollup12.BackColor = System.Drawing.Color.White
        Me.qcboRollup12.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboRollup12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboRollup12.Editable = True
        Me.qcboRollup12.Enabled = False
        Me.qcboRollup12.FormattingEnabled = True
        Me.qcboRollup12.GrowOnGotFocus = False
        Me.qcboRollup12.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcboRollup12.HasAssociateLabel = False
        Me.qcboRollup12.IsMasterFile = False
        Me.qcboRollup12.Location = New System.Drawing.Point(260, 252)
        Me.qcboRollup12.Name = "qcboRollup12"
        Me.qcboRollup12.Size = New System.Drawing.Size(44, 21)
        Me.qcboRollup12.TabIndex = 237
        '
        'qcboRollup11
        '
        Me.qcboRollup11.AssociateLabel = Nothing
        Me.qcboRollup11.AssociateLabelAutoSize = False
        Me.qcboRollup11.AssociateLabelHighlightOnFocus = False
        Me.qcboRollup11.AssociateLabelPadding = 0
        Me.qcboRollup11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qcboRollup11.AssociateLabelText = Nothing
        Me.qcboRollup11.BackColor = System.Drawing.Color.White
        Me.qcboRollup11.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboRollup11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboRollup11.Editable = True
        Me.qcboRollup11.Enabled = False
        Me.qcboRollup11.FormattingEnabled = True
        Me.qcboRollup11.GrowOnGotFocus = False
        Me.qcboRollup11.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcboRollup11.HasAssociateLabel = False
        Me.qcboRollup11.IsMasterFile = False
        Me.qcboRollup11.Location = New System.Drawing.Point(260, 232)
        Me.qcboRollup11.Name = "qcboRollup11"
        Me.qcboRollup11.Size = New System.Drawing.Size(44, 21)
        Me.qcboRollup11.TabIndex = 236
        '
        'qcboRollup10
        '
        Me.qcboRollup10.AssociateLabel = Nothing
        Me.qcboRollup10.AssociateLabelAutoSize = False
        Me.qcboRollup10.AssociateLabelHighlightOnFocus = False
        Me.qcboRollup10.AssociateLabelPadding = 0
        Me.qcboRollup10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qcboRollup10.AssociateLabelText = Nothing
        Me.qcboRollup10.BackColor = System.Drawing.Color.White
        Me.qcboRollup10.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboRollup10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboRollup10.Editable = True
        Me.qcboRollup10.Enabled = False
        Me.qcboRollup10.FormattingEnabled = True
        Me.qcboRollup10.GrowOnGotFocus = False
        Me.qcboRollup10.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcboRollup10.HasAssociateLabel = False
        Me.qcboRollup10.IsMasterFile = False
        Me.qcboRollup10.Location = New System.Drawing.Point(260, 212)
        Me.qcboRollup10.Name = "qcboRollup10"
        Me.qcboRollup10.Size = New System.Drawing.Size(44, 21)
        Me.qcboRollup10.TabIndex = 235
        '
        'qcboRollup09
        '
        Me.qcboRollup09.AssociateLabel = Nothing
        Me.qcboRollup09.AssociateLabelAutoSize = False
        Me.qcboRollup09.AssociateLabelHighlightOnFocus = False
        Me.qcboRollup09.AssociateLabelPadding = 0
        Me.qcboRollup09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qcboRollup09.AssociateLabelText = Nothing
        Me.qcboRollup09.BackColor = System.Drawing.Color.White
        Me.qcboRollup09.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboRollup09.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboRollup09.Editable = True
        Me.qcboRollup09.Enabled = False
        Me.qcboRollup09.FormattingEnabled = True
        Me.qcboRollup09.GrowOnGotFocus = False
        Me.qcboRollup09.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcboRollup09.HasAssociateLabel = False
        Me.qcboRollup09.IsMasterFile = False
        Me.qcboRollup09.Location = New System.Drawing.Point(260, 192)
        Me.qcboRollup09.Name = "qcboRollup09"
        Me.qcboRollup09.Size = New System.Drawing.Size(44, 21)
        Me.qcboRollup09.TabIndex = 234
        '
        'qcboRollup08
        '
        Me.qcboRollup08.AssociateLabel = Nothing
        Me.qcboRollup08.AssociateLabelAutoSize = False
        Me.qcboRollup08.AssociateLabelHighlightOnFocus = False
        Me.qcboRollup08.AssociateLabelPadding = 0
        Me.qcboRollup08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qcboRollup08.AssociateLabelText = Nothing
        Me.qcboRollup08.BackColor = System.Drawing.Color.White
        Me.qcboRollup08.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboRollup08.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboRollup08.Editable = True
        Me.qcboRollup08.Enabled = False
        Me.qcboRollup08.FormattingEnabled = True
        Me.qcboRollup08.GrowOnGotFocus = False
        Me.qcboRollup08.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcboRollup08.HasAssociateLabel = False
        Me.qcboRollup08.IsMasterFile = False
        Me.qcboRollup08.Location = New System.Drawing.Point(260, 172)
        Me.qcboRollup08.Name = "qcboRollup08"
        Me.qcboRollup08.Size = New System.Drawing.Size(44, 21)
        Me.qcboRollup08.TabIndex = 233
        '
        'qcboRollup07
        '
        Me.qcboRollup07.AssociateLabel = Nothing
        Me.qcboRollup07.AssociateLabelAutoSize = False
        Me.qcboRollup07.AssociateLabelHighlightOnFocus = False
        Me.qcboRollup07.AssociateLabelPadding = 0
        Me.qcboRollup07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qcboRollup07.AssociateLabelText = Nothing
        Me.qcboRollup07.BackColor = System.Drawing.Color.White
        Me.qcboRollup07.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboRollup07.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboRollup07.Editable = True
        Me.qcboRollup07.Enabled = False
        Me.qcboRollup07.FormattingEnabled = True
        Me.qcboRollup07.GrowOnGotFocus = False
        Me.qcboRollup07.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcboRollup07.HasAssociateLabel = False
        Me.qcboRollup07.IsMasterFile = False
        Me.qcboRollup07.Location = New System.Drawing.Point(260, 152)
        Me.qcboRollup07.Name = "qcboRollup07"
        Me.qcboRollup07.Size = New System.Drawing.Size(44, 21)
        Me.qcboRollup07.TabIndex = 232
        '
        'qcboRollup06
        '
        Me.qcboRollup06.AssociateLabel = Nothing
        Me.qcboRollup06.AssociateLabelAutoSize = False
        Me.qcboRollup06.AssociateLabelHighlightOnFocus = False
        Me.qcboRollup06.AssociateLabelPadding = 0
        Me.qcboRollup06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qcboRollup06.AssociateLabelText = Nothing
        Me.qcboRollup06.BackColor = System.Drawing.Color.White
        Me.qcboRollup06.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboRollup06.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboRollup06.Editable = True
        Me.qcboRollup06.Enabled = False
        Me.qcboRollup06.FormattingEnabled = True
        Me.qcboRollup06.GrowOnGotFocus = False
        Me.qcboRollup06.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcboRollup06.HasAssociateLabel = False
        Me.qcboRollup06.IsMasterFile = False
        Me.qcboRollup06.Location = New System.Drawing.Point(260, 132)
        Me.qcboRollup06.Name = "qcboRollup06"
        Me.qcboRollup06.Size = New System.Drawing.Size(44, 21)
        Me.qcboRollup06.TabIndex = 231
        '
        'qcboRollup05
        '
        Me.qcboRollup05.AssociateLabel = Nothing
        Me.qcboRollup05.AssociateLabelAutoSize = False
        Me.qcboRollup05.AssociateLabelHighlightOnFocus = False
        Me.qcboRollup05.AssociateLabelPadding = 0
        Me.qcboRollup05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qcboRollup05.AssociateLabelText = Nothing
        Me.qcboRollup05.BackColor = System.Drawing.Color.White
        Me.qcboRollup05.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboRollup05.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboRollup05.Editable = True
        Me.qcboRollup05.Enabled = False
        Me.qcboRollup05.FormattingEnabled = True
        Me.qcboRollup05.GrowOnGotFocus = False
        Me.qcboRollup05.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcboRollup05.HasAssociateLabel = False
        Me.qcboRollup05.IsMasterFile = False
        Me.qcboRollup05.Location = New System.Drawing.Point(260, 112)
        Me.qcboRollup05.Name = "qcboRollup05"
        Me.qcboRollup05.Size = New System.Drawing.Size(44, 21)
        Me.qcboRollup05.TabIndex = 230
        '
        'qcboRollup04
        '
        Me.qcboRollup04.AssociateLabel = Nothing
        Me.qcboRollup04.AssociateLabelAutoSize = False
        Me.qcboRollup04.AssociateLabelHighlightOnFocus = False
        Me.qcboRollup04.AssociateLabelPadding = 0
        Me.qcboRollup04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qcboRollup04.AssociateLabelText = Nothing
        Me.qcboRollup04.BackColor = System.Drawing.Color.White
        Me.qcboRollup04.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboRollup04.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboRollup04.Editable = True
        Me.qcboRollup04.Enabled = False
        Me.qcboRollup04.FormattingEnabled = True
        Me.qcboRollup04.GrowOnGotFocus = False
        Me.qcboRollup04.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcboRollup04.HasAssociateLabel = False
        Me.qcboRollup04.IsMasterFile = False
        Me.qcboRollup04.Location = New System.Drawing.Point(260, 92)
        Me.qcboRollup04.Name = "qcboRollup04"
        Me.qcboRollup04.Size = New System.Drawing.Size(44, 21)
        Me.qcboRollup04.TabIndex = 229
        '
        'qcboRollup03
        '
        Me.qcboRollup03.AssociateLabel = Nothing
        Me.qcboRollup03.AssociateLabelAutoSize = False
        Me.qcboRollup03.AssociateLabelHighlightOnFocus = False
        Me.qcboRollup03.AssociateLabelPadding = 0
        Me.qcboRollup03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qcboRollup03.AssociateLabelText = Nothing
        Me.qcboRollup03.BackColor = System.Drawing.Color.White
        Me.qcboRollup03.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboRollup03.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboRollup03.Editable = True
        Me.qcboRollup03.Enabled = False
        Me.qcboRollup03.FormattingEnabled = True
        Me.qcboRollup03.GrowOnGotFocus = False
        Me.qcboRollup03.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcboRollup03.HasAssociateLabel = False
        Me.qcboRollup03.IsMasterFile = False
        Me.qcboRollup03.Location = New System.Drawing.Point(260, 72)
        Me.qcboRollup03.Name = "qcboRollup03"
        Me.qcboRollup03.Size = New System.Drawing.Size(44, 21)
        Me.qcboRollup03.TabIndex = 228
        '
        'qcboRollup02
        '
        Me.qcboRollup02.AssociateLabel = Nothing
        Me.qcboRollup02.AssociateLabelAutoSize = False
        Me.qcboRollup02.AssociateLabelHighlightOnFocus = False
        Me.qcboRollup02.AssociateLabelPadding = 0
        Me.qcboRollup02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qcboRollup02.AssociateLabelText = Nothing
        Me.qcboRollup02.BackColor = System.Drawing.Color.White
        Me.qcboRollup02.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboRollup02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboRollup02.Editable = True
        Me.qcboRollup02.Enabled = False
        Me.qcboRollup02.FormattingEnabled = True
        Me.qcboRollup02.GrowOnGotFocus = False
        Me.qcboRollup02.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcboRollup02.HasAssociateLabel = False
        Me.qcboRollup02.IsMasterFile = False
        Me.qcboRollup02.Location = New System.Drawing.Point(260, 52)
        Me.qcboRollup02.Name = "qcboRollup02"
        Me.qcboRollup02.Size = New System.Drawing.Size(44, 21)
        Me.qcboRollup02.TabIndex = 227
        '
        'qcboRollup01
        '
        Me.qcboRollup01.AssociateLabel = Nothing
        Me.qcboRollup01.AssociateLabelAutoSize = False
        Me.qcboRollup01.AssociateLabelHighlightOnFocus = False
        Me.qcboRollup01.AssociateLabelPadding = 0
        Me.qcboRollup01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qcboRollup01.AssociateLabelText = Nothing
        Me.qcboRollup01.BackColor = System.Drawing.Color.White
        Me.qcboRollup01.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboRollup01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboRollup01.Editable = True
        Me.qcboRollup01.Enabled = False
        Me.qcboRollup01.FormattingEnabled = True
        Me.qcboRollup01.GrowOnGotFocus = False
        Me.qcboRollup01.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcboRollup01.HasAssociateLabel = False
        Me.qcboRollup01.IsMasterFile = False
        Me.qcboRollup01.Location = New System.Drawing.Point(260, 32)
        Me.qcboRollup01.Name = "qcboRollup01"
        Me.qcboRollup01.Size = New System.Drawing.Size(44, 21)
        Me.qcboRollup01.TabIndex = 226
        '
        'lblRollup
        '
        Me.lblRollup.AutoSize = True
        Me.lblRollup.Location = New System.Drawing.Point(240, 12)
        Me.lblRollup.Name = "lblRollup"
        Me.lblRollup.Size = New System.Drawing.Size(84, 13)
        Me.lblRollup.TabIndex = 225
        Me.lblRollup.Text = "-- Rollup Level --"
        Me.lblRollup.Visible = False
        '
        'qtxtSort02
        '
        Me.qtxtSort02.AllowNegativeNumbers = False
        Me.qtxtSort02.AssociateLabel = Nothing
        Me.qtxtSort02.AssociateLabelAutoSize = False
        Me.qtxtSort02.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort02.AssociateLabelPadding = 0
        Me.qtxtSort02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qtxtSort02.AssociateLabelText = Nothing
        Me.qtxtSort02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort02.ChangeBackColorOnFocus = True
        Me.qtxtSort02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllAllowed
        Me.qtxtSort02.Editable = False
        Me.qtxtSort02.EnforceLowerCase = False
        Me.qtxtSort02.EnforceNormalCase = False
        Me.qtxtSort02.EnforceUpperCase = False
        Me.qtxtSort02.HasAssociateLabel = False
        Me.qtxtSort02.Location = New System.Drawing.Point(87, 52)
        Me.qtxtSort02.MaxLength = 2
        Me.qtxtSort02.MoneyPrecision = 2
        Me.qtxtSort02.Name = "qtxtSort02"
        Me.qtxtSort02.ReadOnly = True
        Me.qtxtSort02.Size = New System.Drawing.Size(139, 20)
        Me.qtxtSort02.TabIndex = 8
        Me.qtxtSort02.TabStop = False
        '
        'qtxtSort01
        '
        Me.qtxtSort01.AllowNegativeNumbers = False
        Me.qtxtSort01.AssociateLabel = Nothing
        Me.qtxtSort01.AssociateLabelAutoSize = False
        Me.qtxtSort01.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort01.AssociateLabelPadding = 0
        Me.qtxtSort01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionRight
        Me.qtxtSort01.AssociateLabelText = Nothing
        Me.qtxtSort01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort01.ChangeBackColorOnFocus = True
        Me.qtxtSort01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllAllowed
        Me.qtxtSort01.Editable = False
        Me.qtxtSort01.EnforceLowerCase = False
        Me.qtxtSort01.EnforceNormalCase = False
        Me.qtxtSort01.EnforceUpperCase = False
        Me.qtxtSort01.HasAssociateLabel = False
        Me.qtxtSort01.Location = New System.Drawing.Point(87, 32)
        Me.qtxtSort01.MaxLength = 2
        Me.qtxtSort01.MoneyPrecision = 2
        Me.qtxtSort01.Name = "qtxtSort01"
        Me.qtxtSort01.ReadOnly = True
        Me.qtxtSort01.Size = New System.Drawing.Size(139, 20)
        Me.qtxtSort01.TabIndex = 7
        Me.qtxtSort01.TabStop = False
        '
        'ucSorts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "ucSorts"
        Me.Size = New System.Drawing.Size(639, 367)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents qcbBreak As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblBreak As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents qbttnSorts As System.Windows.Forms.Button
    Friend WithEvents qtxtSort03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort07 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort08 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort09 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort11 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort12 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort13 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort14 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort15 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort16 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents qcboRollup16 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboRollup15 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboRollup14 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboRollup13 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboRollup12 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboRollup11 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboRollup10 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboRollup09 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboRollup08 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboRollup07 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboRollup06 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboRollup05 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboRollup04 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboRollup03 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboRollup02 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboRollup01 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblRollup As System.Windows.Forms.Label
    Friend WithEvents qtxtSort02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
End Class
