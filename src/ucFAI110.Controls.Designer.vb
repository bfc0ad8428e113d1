Partial Class ucFAI110
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents qbtnTypeSel3 As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents qtxtType3_10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType3_09 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType3_08 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType3_07 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType3_06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType3_05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType3_04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType3_03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType3_02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType3_01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcboCat4 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboCat5 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboCat3 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboCat2 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents qtxtReportName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents grpType2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblType2 As System.Windows.Forms.Label
    Friend WithEvents qbtnTypeSel2 As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents qtxtType2_10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType2_09 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType2_08 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType2_07 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType2_06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType2_05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType2_04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType2_03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType2_02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType2_01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents grpSite As System.Windows.Forms.GroupBox
    Friend WithEvents qbtnSiteSel As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents qtxtSite10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite09 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite08 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite07 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcboCat1 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblCat5 As System.Windows.Forms.Label
    Friend WithEvents lblCat4 As System.Windows.Forms.Label
    Friend WithEvents lblCat3 As System.Windows.Forms.Label
    Friend WithEvents lblCat2 As System.Windows.Forms.Label
    Friend WithEvents lblCat1 As System.Windows.Forms.Label
    Friend WithEvents lblFederal As System.Windows.Forms.Label
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents lblLocal As System.Windows.Forms.Label
    Friend WithEvents qtxtState As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLocal As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtFederal As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcboUpdMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblUpdMode As System.Windows.Forms.Label
    Friend WithEvents qcboBCStatus As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblBCStatus As System.Windows.Forms.Label
    Friend WithEvents qtxtCostRangeTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCostRangeFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblDash As System.Windows.Forms.Label
    Friend WithEvents lblCostRange As System.Windows.Forms.Label
    Friend WithEvents qdatInvDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker
    Friend WithEvents lblInvDate As System.Windows.Forms.Label
    Friend WithEvents qcboInvSet As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblInvSet As System.Windows.Forms.Label

    Public Shared ReadOnly Property MySize As System.Drawing.Size
        Get
            Return New System.Drawing.Size(910, 490)
        End Get
    End Property
End Class
