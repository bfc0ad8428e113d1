<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFAI004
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
        Me.qcboMode = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.lblMode = New System.Windows.Forms.Label()
        Me.grpGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpGroupBox.Controls.Add(Me.qcboMode)
        Me.grpGroupBox.Controls.Add(Me.lblMode)
        Me.grpGroupBox.Location = New System.Drawing.Point(14, 14)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(512, 102)
        Me.grpGroupBox.TabIndex = 2
        Me.grpGroupBox.TabStop = False
        '
        'qcboMode
        '
        Me.qcboMode.AssociateLabel = Nothing
        Me.qcboMode.AssociateLabelAutoSize = False
        Me.qcboMode.AssociateLabelHighlightOnFocus = False
        Me.qcboMode.AssociateLabelPadding = 0
        Me.qcboMode.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qcboMode.AssociateLabelText = Nothing
        Me.qcboMode.BackColor = System.Drawing.Color.White
        Me.qcboMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboMode.Editable = True
        Me.qcboMode.FormattingEnabled = True
        Me.qcboMode.GrowOnGotFocus = False
        Me.qcboMode.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.Normal
        Me.qcboMode.HasAssociateLabel = False
        Me.qcboMode.IsMasterFile = False
        Me.qcboMode.Items.AddRange(New Object() {"1 - Resynch barcode with fixed asset keys", "2 - Resynch barcode with tag numbers", "3 - Reset fixed asset inventory information"})
        Me.qcboMode.Location = New System.Drawing.Point(147, 45)
        Me.qcboMode.Name = "qcboMode"
        Me.qcboMode.Size = New System.Drawing.Size(288, 21)
        Me.qcboMode.TabIndex = 1
        '
        'lblMode
        '
        Me.lblMode.AutoSize = True
        Me.lblMode.Location = New System.Drawing.Point(63, 49)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(74, 13)
        Me.lblMode.TabIndex = 70
        Me.lblMode.Text = "Select Option:"
        '
        'ucFAI004
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucFAI004"
        Me.Size = New System.Drawing.Size(540, 130)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents qcboMode As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents lblMode As System.Windows.Forms.Label

End Class
