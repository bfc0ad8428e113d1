' Stand-in for the vendor framework's date-picker styling: gives every framework date picker on a
' form (or other parent) the style named.
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.GUI.Controls

Namespace TELTANORSystem.TELTANORNetBase

    Partial Public Module TELTANORGlobal
        Public Sub ChangeDatePickerStyle(ByVal parent As Control, ByVal style As TELTANORDatePickerStyle)
            For Each c As Control In parent.Controls
                If TypeOf c Is TELTANORDateTimePicker Then CType(c, TELTANORDateTimePicker).Style = style
                ChangeDatePickerStyle(c, style)
            Next
        End Sub
    End Module

End Namespace
