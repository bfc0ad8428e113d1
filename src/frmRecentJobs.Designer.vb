<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecentJobs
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
        Me.grdJobs = New System.Windows.Forms.DataGridView()
        Me.Job = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Report = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Submitted = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.grdJobs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdJobs
        '
        Me.grdJobs.AllowUserToAddRows = False
        Me.grdJobs.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grdJobs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Job, Me.Report, Me.Submitted})
        Me.grdJobs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdJobs.Location = New System.Drawing.Point(0, 0)
        Me.grdJobs.Name = "grdJobs"
        Me.grdJobs.ReadOnly = True
        Me.grdJobs.RowHeadersVisible = False
        Me.grdJobs.Size = New System.Drawing.Size(472, 273)
        Me.grdJobs.TabIndex = 0
        '
        'Job
        '
        Me.Job.HeaderText = "Job"
        Me.Job.Name = "Job"
        '
        'Report
        '
        Me.Report.HeaderText = "Report"
        Me.Report.Name = "Report"
        '
        'Submitted
        '
        Me.Submitted.HeaderText = "Submitted"
        Me.Submitted.Name = "Submitted"
        '
        'frmRecentJobs
        '
        Me.ClientSize = New System.Drawing.Size(472, 273)
        Me.Controls.Add(Me.grdJobs)
        Me.Name = "frmRecentJobs"
        Me.Text = "Recently Submitted Jobs"
        CType(Me.grdJobs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grdJobs As System.Windows.Forms.DataGridView
    Friend WithEvents Job As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Report As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Submitted As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
