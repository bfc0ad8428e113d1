<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ucFAS200
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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

    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents cmbCategory1 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents qtxtPct510 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType510 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct509 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType509 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct508 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType508 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct507 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType507 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct506 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType506 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct505 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType505 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct504 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType504 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct503 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType503 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct502 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType502 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct501 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType501 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents cmbCategory5 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtPct410 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType410 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct409 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType409 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct408 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType408 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct407 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType407 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct406 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType406 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct405 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType405 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct404 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType404 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct403 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType403 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct402 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType402 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct401 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType401 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents cmbCategory4 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtPct310 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType310 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct309 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType309 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct308 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType308 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct307 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType307 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct306 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType306 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct305 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType305 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct304 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType304 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct303 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType303 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct302 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType302 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct301 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType301 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents cmbCategory3 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtPct210 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType210 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct209 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType209 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct208 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType208 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct207 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType207 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct206 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType206 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct205 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType205 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct204 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType204 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct203 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType203 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct202 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType202 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct201 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType201 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents cmbCategory2 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtPct110 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType110 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct109 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType109 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct108 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType108 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct107 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType107 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct106 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType106 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct105 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents qtxtType105 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct104 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents qtxtType104 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct103 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents qtxtType103 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct102 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents qtxtType102 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPct101 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qtxtType101 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
