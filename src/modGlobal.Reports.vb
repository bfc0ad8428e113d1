Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls

Partial Public Module modGlobal

    ''' <summary>Each FAI preset slot is kept at this width (101 slots).</summary>
    Private Const PresetSlotWidth As Integer = 50
    Private Const PresetSlots As Integer = 101

    ''' <summary>The FAI preset saved under a menu option id, 101 values (Nothing where none was saved).</summary>
    Public Function GetUserPreset(ByVal optionId As String) As String()
        Dim stored As String = New SerializedObjectSaver(_MySocketProxy).RetrieveSerializedObject("PRESET" & Trim(optionId), PresetSlotWidth * PresetSlots)
        Dim values(PresetSlots - 1) As String
        If String.IsNullOrEmpty(stored) Then Return values
        stored = stored.PadRight(PresetSlotWidth * PresetSlots)
        For i As Integer = 0 To PresetSlots - 1
            values(i) = stored.Substring(i * PresetSlotWidth, PresetSlotWidth).TrimEnd()
        Next
        Return values
    End Function

    Public Sub SaveUserPreset(ByVal optionId As String, ByVal values() As String)
        Dim sb As New Text.StringBuilder(PresetSlotWidth * PresetSlots)
        For i As Integer = 0 To PresetSlots - 1
            Dim v As String = If(values IsNot Nothing AndAlso i <= UBound(values), values(i), "")
            sb.Append(CoreRoutines.GetFixedLengthString(v, PresetSlotWidth, " "c, True))
        Next
        Call New SerializedObjectSaver(_MySocketProxy).SaveSerializedObject("PRESET" & Trim(optionId), sb.ToString())
    End Sub

    ''' <summary>A date picker's empty date (cleared or unchecked).</summary>
    Public Function isZeroDate(ByVal theDate As Date) As Boolean
        Return theDate = TELTANORDateTimePicker2.ZERO_DATE
    End Function

    Public Function getMMDDYYDateFromDate(ByVal theDate As Date) As String
        Return theDate.ToString("MMddyy")
    End Function

    ''' <summary>value padded on the left with zeros to size (never cut); empty stays empty.</summary>
    Public Function ZeroPad(ByVal value As String, ByVal size As Integer) As String
        Return If(value = "", "", value.PadLeft(size, "0"c))
    End Function

    ''' <summary>Gives a menu item and a toolbar button (either may be Nothing) the named icon and tool tip.</summary>
    Public Sub SetupMenuAndButton(ByVal menuItem As ToolStripItem, ByVal button As ToolStripItem, ByVal iconName As String, ByVal toolTip As String)
        Dim img As Image = TELTANORGlobal.GetTELTANORIcon(iconName).ToBitmap()
        For Each item As ToolStripItem In {menuItem, button}
            If item Is Nothing Then Continue For
            item.Image = img
            If toolTip IsNot Nothing Then item.ToolTipText = toolTip
        Next
    End Sub

End Module
