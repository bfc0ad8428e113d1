<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSortSelect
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
        Me.lstFields = New System.Windows.Forms.ListBox()
        Me.lstSorts = New System.Windows.Forms.ListBox()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.btnUp = New System.Windows.Forms.Button()
        Me.btnDown = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lstFields
        '
        Me.lstFields.Location = New System.Drawing.Point(10, 10)
        Me.lstFields.Name = "lstFields"
        Me.lstFields.Size = New System.Drawing.Size(200, 240)
        Me.lstFields.TabIndex = 0
        '
        'lstSorts
        '
        Me.lstSorts.Location = New System.Drawing.Point(290, 10)
        Me.lstSorts.Name = "lstSorts"
        Me.lstSorts.Size = New System.Drawing.Size(200, 240)
        Me.lstSorts.TabIndex = 1
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(215, 60)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(70, 24)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.Text = "Add >"
        '
        'btnRemove
        '
        Me.btnRemove.Location = New System.Drawing.Point(215, 90)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(70, 24)
        Me.btnRemove.TabIndex = 3
        Me.btnRemove.Text = "< Remove"
        '
        'btnUp
        '
        Me.btnUp.Location = New System.Drawing.Point(215, 130)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(70, 24)
        Me.btnUp.TabIndex = 4
        Me.btnUp.Text = "Up"
        '
        'btnDown
        '
        Me.btnDown.Location = New System.Drawing.Point(215, 160)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(70, 24)
        Me.btnDown.TabIndex = 5
        Me.btnDown.Text = "Down"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(330, 260)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 24)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(415, 260)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 24)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        '
        'frmSortSelect
        '
        Me.ClientSize = New System.Drawing.Size(500, 295)
        Me.Controls.Add(Me.lstFields)
        Me.Controls.Add(Me.lstSorts)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.btnUp)
        Me.Controls.Add(Me.btnDown)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmSortSelect"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstFields As System.Windows.Forms.ListBox
    Friend WithEvents lstSorts As System.Windows.Forms.ListBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents btnUp As System.Windows.Forms.Button
    Friend WithEvents btnDown As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
