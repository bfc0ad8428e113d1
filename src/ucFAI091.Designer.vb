<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFAI091
    Inherits System.Windows.Forms.UserControl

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpGroupBox = New System.Windows.Forms.GroupBox()
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.qtxtReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.grpSets = New System.Windows.Forms.GroupBox()
        Me.qbtnInvSel = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.qtxtSet01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSet02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSet03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSet04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSet05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSet06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSet07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSet08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSet09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSet10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblUpMode = New System.Windows.Forms.Label()
        Me.qcboUpMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.grpGroupBox.SuspendLayout()
        Me.grpSets.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Controls.Add(Me.grpSets)
        Me.grpGroupBox.Controls.Add(Me.lblUpMode)
        Me.grpGroupBox.Controls.Add(Me.qcboUpMode)
        Me.grpGroupBox.Location = New System.Drawing.Point(3, 3)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(594, 194)
        Me.grpGroupBox.TabStop = False
        '
        'lblReptName
        '
        Me.lblReptName.AutoSize = True
        Me.lblReptName.Location = New System.Drawing.Point(10, 22)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Text = "Report Name:"
        '
        'qtxtReportName
        '
        Me.qtxtReportName.Location = New System.Drawing.Point(110, 19)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(230, 20)
        Me.qtxtReportName.TabIndex = 0
        '
        'grpSets
        '
        Me.grpSets.Location = New System.Drawing.Point(10, 50)
        Me.grpSets.Name = "grpSets"
        Me.grpSets.Size = New System.Drawing.Size(400, 80)
        Me.grpSets.TabIndex = 1
        Me.grpSets.TabStop = False
        Me.grpSets.Text = "Inventory Sets"
        '
        'qbtnInvSel
        '
        Me.qbtnInvSel.Location = New System.Drawing.Point(320, 20)
        Me.qbtnInvSel.Name = "qbtnInvSel"
        Me.qbtnInvSel.Size = New System.Drawing.Size(60, 21)
        Me.qbtnInvSel.TabIndex = 0
        Me.qbtnInvSel.Text = "Select"
        Me.qbtnInvSel.UseVisualStyleBackColor = True
        Me.grpSets.Controls.Add(Me.qbtnInvSel)
        '
        'qtxtSet01
        '
        Me.qtxtSet01.Editable = False
        Me.qtxtSet01.Location = New System.Drawing.Point(10, 20)
        Me.qtxtSet01.MaxLength = 6
        Me.qtxtSet01.Name = "qtxtSet01"
        Me.qtxtSet01.Size = New System.Drawing.Size(54, 20)
        Me.qtxtSet01.TabStop = False
        Me.grpSets.Controls.Add(Me.qtxtSet01)
        '
        'qtxtSet02
        '
        Me.qtxtSet02.Editable = False
        Me.qtxtSet02.Location = New System.Drawing.Point(70, 20)
        Me.qtxtSet02.MaxLength = 6
        Me.qtxtSet02.Name = "qtxtSet02"
        Me.qtxtSet02.Size = New System.Drawing.Size(54, 20)
        Me.qtxtSet02.TabStop = False
        Me.grpSets.Controls.Add(Me.qtxtSet02)
        '
        'qtxtSet03
        '
        Me.qtxtSet03.Editable = False
        Me.qtxtSet03.Location = New System.Drawing.Point(130, 20)
        Me.qtxtSet03.MaxLength = 6
        Me.qtxtSet03.Name = "qtxtSet03"
        Me.qtxtSet03.Size = New System.Drawing.Size(54, 20)
        Me.qtxtSet03.TabStop = False
        Me.grpSets.Controls.Add(Me.qtxtSet03)
        '
        'qtxtSet04
        '
        Me.qtxtSet04.Editable = False
        Me.qtxtSet04.Location = New System.Drawing.Point(190, 20)
        Me.qtxtSet04.MaxLength = 6
        Me.qtxtSet04.Name = "qtxtSet04"
        Me.qtxtSet04.Size = New System.Drawing.Size(54, 20)
        Me.qtxtSet04.TabStop = False
        Me.grpSets.Controls.Add(Me.qtxtSet04)
        '
        'qtxtSet05
        '
        Me.qtxtSet05.Editable = False
        Me.qtxtSet05.Location = New System.Drawing.Point(250, 20)
        Me.qtxtSet05.MaxLength = 6
        Me.qtxtSet05.Name = "qtxtSet05"
        Me.qtxtSet05.Size = New System.Drawing.Size(54, 20)
        Me.qtxtSet05.TabStop = False
        Me.grpSets.Controls.Add(Me.qtxtSet05)
        '
        'qtxtSet06
        '
        Me.qtxtSet06.Editable = False
        Me.qtxtSet06.Location = New System.Drawing.Point(10, 46)
        Me.qtxtSet06.MaxLength = 6
        Me.qtxtSet06.Name = "qtxtSet06"
        Me.qtxtSet06.Size = New System.Drawing.Size(54, 20)
        Me.qtxtSet06.TabStop = False
        Me.grpSets.Controls.Add(Me.qtxtSet06)
        '
        'qtxtSet07
        '
        Me.qtxtSet07.Editable = False
        Me.qtxtSet07.Location = New System.Drawing.Point(70, 46)
        Me.qtxtSet07.MaxLength = 6
        Me.qtxtSet07.Name = "qtxtSet07"
        Me.qtxtSet07.Size = New System.Drawing.Size(54, 20)
        Me.qtxtSet07.TabStop = False
        Me.grpSets.Controls.Add(Me.qtxtSet07)
        '
        'qtxtSet08
        '
        Me.qtxtSet08.Editable = False
        Me.qtxtSet08.Location = New System.Drawing.Point(130, 46)
        Me.qtxtSet08.MaxLength = 6
        Me.qtxtSet08.Name = "qtxtSet08"
        Me.qtxtSet08.Size = New System.Drawing.Size(54, 20)
        Me.qtxtSet08.TabStop = False
        Me.grpSets.Controls.Add(Me.qtxtSet08)
        '
        'qtxtSet09
        '
        Me.qtxtSet09.Editable = False
        Me.qtxtSet09.Location = New System.Drawing.Point(190, 46)
        Me.qtxtSet09.MaxLength = 6
        Me.qtxtSet09.Name = "qtxtSet09"
        Me.qtxtSet09.Size = New System.Drawing.Size(54, 20)
        Me.qtxtSet09.TabStop = False
        Me.grpSets.Controls.Add(Me.qtxtSet09)
        '
        'qtxtSet10
        '
        Me.qtxtSet10.Editable = False
        Me.qtxtSet10.Location = New System.Drawing.Point(250, 46)
        Me.qtxtSet10.MaxLength = 6
        Me.qtxtSet10.Name = "qtxtSet10"
        Me.qtxtSet10.Size = New System.Drawing.Size(54, 20)
        Me.qtxtSet10.TabStop = False
        Me.grpSets.Controls.Add(Me.qtxtSet10)
        '
        'lblUpMode
        '
        Me.lblUpMode.AutoSize = True
        Me.lblUpMode.Location = New System.Drawing.Point(10, 144)
        Me.lblUpMode.Name = "lblUpMode"
        Me.lblUpMode.Text = "Update Mode:"
        '
        'qcboUpMode
        '
        Me.qcboUpMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboUpMode.Items.AddRange(New Object() {"1 - Report only", "2 - Update and report"})
        Me.qcboUpMode.Location = New System.Drawing.Point(110, 141)
        Me.qcboUpMode.Name = "qcboUpMode"
        Me.qcboUpMode.Size = New System.Drawing.Size(160, 21)
        Me.qcboUpMode.TabIndex = 2
        Me.qcboUpMode.Tag = "R"
        '
        'ucFAI091
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucFAI091"
        Me.Size = New System.Drawing.Size(600, 200)
        Me.grpSets.ResumeLayout(False)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents qtxtReportName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents grpSets As System.Windows.Forms.GroupBox
    Friend WithEvents qbtnInvSel As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents qtxtSet01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSet02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSet03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSet04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSet05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSet06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSet07 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSet08 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSet09 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSet10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblUpMode As System.Windows.Forms.Label
    Friend WithEvents qcboUpMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
End Class
