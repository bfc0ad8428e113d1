<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigureFASImport
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lstImported = New System.Windows.Forms.ListBox()
        Me.lstUnused = New System.Windows.Forms.ListBox()
        Me.btnInclude = New System.Windows.Forms.Button()
        Me.btnExclude = New System.Windows.Forms.Button()
        Me.btnTop = New System.Windows.Forms.Button()
        Me.btnUp = New System.Windows.Forms.Button()
        Me.btnDown = New System.Windows.Forms.Button()
        Me.btnBottom = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(198, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Fields imported, in file order (* required):"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(372, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Fields not imported:"
        '
        'lstImported
        '
        Me.lstImported.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.lstImported.Location = New System.Drawing.Point(12, 30)
        Me.lstImported.Name = "lstImported"
        Me.lstImported.Size = New System.Drawing.Size(250, 250)
        Me.lstImported.TabIndex = 2
        '
        'lstUnused
        '
        Me.lstUnused.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.lstUnused.Location = New System.Drawing.Point(372, 30)
        Me.lstUnused.Name = "lstUnused"
        Me.lstUnused.Size = New System.Drawing.Size(236, 250)
        Me.lstUnused.TabIndex = 3
        '
        'btnInclude
        '
        Me.btnInclude.Location = New System.Drawing.Point(270, 30)
        Me.btnInclude.Name = "btnInclude"
        Me.btnInclude.Size = New System.Drawing.Size(88, 26)
        Me.btnInclude.TabIndex = 4
        Me.btnInclude.Text = "< Import"
        '
        'btnExclude
        '
        Me.btnExclude.Location = New System.Drawing.Point(270, 62)
        Me.btnExclude.Name = "btnExclude"
        Me.btnExclude.Size = New System.Drawing.Size(88, 26)
        Me.btnExclude.TabIndex = 5
        Me.btnExclude.Text = "Exclude >"
        '
        'btnTop
        '
        Me.btnTop.Location = New System.Drawing.Point(270, 120)
        Me.btnTop.Name = "btnTop"
        Me.btnTop.Size = New System.Drawing.Size(88, 26)
        Me.btnTop.TabIndex = 6
        Me.btnTop.Text = "Top"
        '
        'btnUp
        '
        Me.btnUp.Location = New System.Drawing.Point(270, 152)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(88, 26)
        Me.btnUp.TabIndex = 7
        Me.btnUp.Text = "Up"
        '
        'btnDown
        '
        Me.btnDown.Location = New System.Drawing.Point(270, 184)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(88, 26)
        Me.btnDown.TabIndex = 8
        Me.btnDown.Text = "Down"
        '
        'btnBottom
        '
        Me.btnBottom.Location = New System.Drawing.Point(270, 216)
        Me.btnBottom.Name = "btnBottom"
        Me.btnBottom.Size = New System.Drawing.Size(88, 26)
        Me.btnBottom.TabIndex = 9
        Me.btnBottom.Text = "Bottom"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(432, 292)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(88, 26)
        Me.btnSave.TabIndex = 10
        Me.btnSave.Text = "Save"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(526, 292)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 26)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "Cancel"
        '
        'frmConfigureFASImport
        '
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(620, 330)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lstImported)
        Me.Controls.Add(Me.lstUnused)
        Me.Controls.Add(Me.btnInclude)
        Me.Controls.Add(Me.btnExclude)
        Me.Controls.Add(Me.btnTop)
        Me.Controls.Add(Me.btnUp)
        Me.Controls.Add(Me.btnDown)
        Me.Controls.Add(Me.btnBottom)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmConfigureFASImport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Configure Import"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lstImported As System.Windows.Forms.ListBox
    Friend WithEvents lstUnused As System.Windows.Forms.ListBox
    Friend WithEvents btnInclude As System.Windows.Forms.Button
    Friend WithEvents btnExclude As System.Windows.Forms.Button
    Friend WithEvents btnTop As System.Windows.Forms.Button
    Friend WithEvents btnUp As System.Windows.Forms.Button
    Friend WithEvents btnDown As System.Windows.Forms.Button
    Friend WithEvents btnBottom As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
