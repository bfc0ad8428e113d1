' Stand-in for the vendor framework's grid: a DataGridView with the settings that the designers
' write; GridFont, HeaderFont, RowHeight and Editable set the cells' font, the header font, the
' row height and whether cells can be edited; GetCurrentRow gives the current row's index. (The
' import calls are written with the import, in another part of this class.)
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
        Public Property FileSaveLocation As String
        Public Property GlobalGLDSYSDistrict As Object
        Public Property GridBold As Boolean
        Public Property GrowingCombo As Boolean
        Public Property HeaderBold As Boolean
        Public Property InterceptTabs As Boolean
        Public Property JustCalculateNoOfPages As Boolean
        Public Property Persistence As Boolean
        Public Property PresetNewAccountClassColumnWithWildCards As Boolean
        Public Property ProcessBackTabKeyPressed As Boolean
        Public Property SmartCombo As Boolean
        Public Property WordWrap As Boolean

        Public Property RowHeight As Integer
            Get
                Return RowTemplate.Height
            End Get
            Set(ByVal value As Integer)
                RowTemplate.Height = value
            End Set
        End Property

        Public Property HeaderFont As Font
            Get
                Return ColumnHeadersDefaultCellStyle.Font
            End Get
            Set(ByVal value As Font)
                ColumnHeadersDefaultCellStyle.Font = value
            End Set
        End Property

        Public Property GridFont As Font
            Get
                Return DefaultCellStyle.Font
            End Get
            Set(ByVal value As Font)
                DefaultCellStyle.Font = value
            End Set
        End Property

        Public Property Editable As Boolean
            Get
                Return Not Me.ReadOnly
            End Get
            Set(ByVal value As Boolean)
                Me.ReadOnly = Not value
            End Set
        End Property

        ''' <summary>The index of the current row, or -1 when there is none.</summary>
        Public Function GetCurrentRow() As Integer
            Return If(CurrentRow Is Nothing, -1, CurrentRow.Index)
        End Function
    End Class

End Namespace
