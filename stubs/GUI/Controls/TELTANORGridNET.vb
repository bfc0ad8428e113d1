' Stand-in for the vendor framework's grid: a DataGridView with the settings that the designers
' write. (The import calls are written with the import, in another part of this class.)
Namespace TELTANORSystem.GUI.Controls

    Partial Public Class TELTANORGridNET
        Inherits DataGridView

        Public Enum GridColumnType
            TextBox = 0
            TextOnly = 1
        End Enum

        Public Property AllowAddNew As Boolean
        Public Property AutoTabInReadOnlyCell As Boolean
        Public Property ChangeCellOnRightClick As Boolean
        Public Property ColumnType As GridColumnType
        Public Property Editable As Boolean
        Public Property FileSaveLocation As String
        Public Property GlobalGLDSYSDistrict As Object
        Public Property GridBold As Boolean
        Public Property GridFont As Font
        Public Property GrowingCombo As Boolean
        Public Property HeaderBold As Boolean
        Public Property HeaderFont As Font
        Public Property InterceptTabs As Boolean
        Public Property JustCalculateNoOfPages As Boolean
        Public Property Persistence As Boolean
        Public Property PresetNewAccountClassColumnWithWildCards As Boolean
        Public Property ProcessBackTabKeyPressed As Boolean
        Public Property RowHeight As Integer
        Public Property SmartCombo As Boolean
        Public Property WordWrap As Boolean
    End Class

End Namespace
