' Stand-in for the vendor framework's controls under their older (QSS) names: each inherits its
' TELTANOR twin, so casts and TypeOf tests work across both families.
Namespace QSSSystem.GUI.Controls

    Partial Public Class QSSTextBox
        Inherits TELTANORSystem.GUI.Controls.TELTANORTextBox
    End Class

    Partial Public Class QSSComboBox
        Inherits TELTANORSystem.GUI.Controls.TELTANORComboBox
    End Class

    Partial Public Class QSSLabel
        Inherits TELTANORSystem.GUI.Controls.TELTANORLabel
    End Class

    Partial Public Class QSSCommandButton
        Inherits TELTANORSystem.GUI.Controls.TELTANORCommandButton
    End Class

    Partial Public Class QSSDateTimePicker
        Inherits TELTANORSystem.GUI.Controls.TELTANORDateTimePicker
    End Class

    Partial Public Class QSSDateTimePicker2
        Inherits TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    End Class

End Namespace
