<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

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
        Me.tlStrpMain = New System.Windows.Forms.ToolStrip()
        Me.lblMode = New System.Windows.Forms.ToolStripLabel()
        Me.cboMode = New System.Windows.Forms.ToolStripComboBox()
        Me.tvwOptions = New System.Windows.Forms.TreeView()
        Me.stsMain = New System.Windows.Forms.StatusStrip()
        Me.lblStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tlStrpMain.SuspendLayout()
        Me.stsMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlStrpMain
        '
        Me.tlStrpMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblMode, Me.cboMode})
        Me.tlStrpMain.Location = New System.Drawing.Point(0, 0)
        Me.tlStrpMain.Name = "tlStrpMain"
        Me.tlStrpMain.Size = New System.Drawing.Size(520, 25)
        '
        'lblMode
        '
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Text = "Mode:"
        '
        'cboMode
        '
        Me.cboMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMode.Items.AddRange(New Object() {"Inspect", "Change", "Add"})
        Me.cboMode.Name = "cboMode"
        Me.cboMode.Size = New System.Drawing.Size(121, 25)
        '
        'tvwOptions
        '
        Me.tvwOptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwOptions.HideSelection = False
        Me.tvwOptions.Location = New System.Drawing.Point(0, 25)
        Me.tvwOptions.Name = "tvwOptions"
        Me.tvwOptions.Size = New System.Drawing.Size(520, 433)
        Me.tvwOptions.TabIndex = 0
        '
        'stsMain
        '
        Me.stsMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblStatus})
        Me.stsMain.Location = New System.Drawing.Point(0, 458)
        Me.stsMain.Name = "stsMain"
        Me.stsMain.Size = New System.Drawing.Size(520, 22)
        '
        'lblStatus
        '
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Spring = True
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(520, 480)
        Me.Controls.Add(Me.tvwOptions)
        Me.Controls.Add(Me.stsMain)
        Me.Controls.Add(Me.tlStrpMain)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.tlStrpMain.ResumeLayout(False)
        Me.tlStrpMain.PerformLayout()
        Me.stsMain.ResumeLayout(False)
        Me.stsMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents tlStrpMain As System.Windows.Forms.ToolStrip
    Friend WithEvents lblMode As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cboMode As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents tvwOptions As System.Windows.Forms.TreeView
    Friend WithEvents stsMain As System.Windows.Forms.StatusStrip
    Friend WithEvents lblStatus As System.Windows.Forms.ToolStripStatusLabel
End Class
