' THROWAWAY (issue 8): bare stand-ins for framework members that frmFASImport needs and that other
' helpers own (the grid's designer properties, the date-picker style call, the printers). The lead
' deletes this file when the real controls and printers are merged.
Namespace TELTANORSystem.GUI.Controls

    Partial Public Class TELTANORGridNET
        Inherits DataGridView

        Public Enum GridColumnType
            TextBox
        End Enum

        Public Property AllowAddNew As Boolean
        Public Property AutoTabInReadOnlyCell As Boolean
        Public Property ChangeCellOnRightClick As Boolean
        Public Property ColumnType As GridColumnType
        Public Property Editable As Boolean
        Public Property FileSaveLocation As String = ""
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

Namespace TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
    Public Enum TELTANORDatePickerStyle
        None
        Standard
    End Enum
End Namespace

Namespace TELTANORSystem.TELTANORNetBase

    Partial Public Module TELTANORGlobal
        ''' <summary>Sets the style of the form's date pickers; the import form has none.</summary>
        Public Sub ChangeDatePickerStyle(ByVal parent As Control, ByVal style As TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle)
        End Sub
    End Module

    ''' <summary>Prints a form: its image is written as a PNG file into the data folder.</summary>
    Public NotInheritable Class TELTANORFormPrinter
        Public Shared Sub PrintForm(ByVal frm As Form, ByVal landscape As Boolean, ByVal fitToPage As Boolean)
            Using bmp As New Bitmap(frm.Width, frm.Height)
                frm.DrawToBitmap(bmp, New Rectangle(0, 0, frm.Width, frm.Height))
                bmp.Save(Path.Combine(AppServer.DataFolder, frm.Name & "-print.png"), Imaging.ImageFormat.Png)
            End Using
        End Sub
    End Class

    ''' <summary>A text page: the lines are written to a file in FileSaveLocation and shown in a window.</summary>
    Public Class TELTANORInstaPrint
        Private ReadOnly _lines As New List(Of String)
        Public Property FileSaveLocation As String
        Public Property SetDefaultFontSize As Font
        Public Property SetFormWidth As Integer

        Public Sub ClearText()
            _lines.Clear()
        End Sub

        Public Sub AddLine(ByVal text As String, ByVal indent As Integer)
            _lines.Add(Space(indent) & text)
        End Sub

        Public Sub ShowInstaPrint(ByVal printNow As Boolean)
            Directory.CreateDirectory(FileSaveLocation)
            File.WriteAllLines(Path.Combine(FileSaveLocation, "InstaPrint.txt"), _lines)
            Dim frm As New Form With {.Text = "InstaPrint", .Width = SetFormWidth, .Height = 500, .Name = "InstaPrint"}
            frm.Controls.Add(New TextBox With {.Multiline = True, .ReadOnly = True, .Dock = DockStyle.Fill, .ScrollBars = ScrollBars.Both,
                                               .Font = SetDefaultFontSize, .Text = String.Join(vbCrLf, _lines)})
            frm.Show()
        End Sub
    End Class

End Namespace
