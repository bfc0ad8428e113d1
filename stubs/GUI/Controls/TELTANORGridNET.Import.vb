' Stand-in for the vendor grid's file import and the grid calls that the fixed-asset import
' uses: the Import* column settings, ImportUserData (a fixed-length text file, one row a line,
' the header line removed), the imported rows, and ClearGrid/AddRow/Set/GetCellValue/OutputGrid.
Namespace TELTANORSystem.GUI.Controls

    Partial Public Class TELTANORGridNET
        Inherits DataGridView

        Public Enum ColumnImportType
            AlphaOrDecimal
        End Enum

        Private _importColumns As Integer
        Private _colDataName() As String = {}
        Private _colType() As ColumnImportType = {}
        Private _colHeader() As String = {}
        Private _colRequired() As Boolean = {}
        Private _colMaxLen() As Integer = {}
        Private _colSize() As Integer = {}
        Private _colPosition() As Integer = {}
        Private _importData As New List(Of Dictionary(Of String, String))

        Public Property ImportAllowFixedLengthFile As Boolean
        Public Property ImportAppendData As Boolean
        Public Property ImportBypassRowsWithDuplicateData As Boolean
        ''' <summary>A file to read; when it is not an existing file, ImportUserData asks for one (starting in this folder).</summary>
        Public Property ImportFileLocation As String
        Public Property ImportFixedLengthFileFilter As String = ""
        Public Property ImportFixedLengthFileFilterCol As Integer = -1
        Public Property ImportMaximumRows As Integer = 10000
        Public Property ImportProcessEveryAcctLine As Boolean
        Public Property ImportRemoveHeader As Boolean
        Public Property ImportReturnFixedLengthFileRow As Boolean

        ''' <summary>The number of import columns; setting it sizes the per-column settings.</summary>
        Public Property ImportColumns As Integer
            Get
                Return _importColumns
            End Get
            Set(ByVal value As Integer)
                _importColumns = value
                ReDim Preserve _colDataName(value - 1), _colType(value - 1), _colHeader(value - 1), _colRequired(value - 1)
                ReDim Preserve _colMaxLen(value - 1), _colSize(value - 1), _colPosition(value - 1)
            End Set
        End Property

        Public Property ImportColumnDataName(ByVal col As Integer) As String
            Get
                Return _colDataName(col)
            End Get
            Set(ByVal value As String)
                _colDataName(col) = value
            End Set
        End Property

        Public Property ImportColumnType(ByVal col As Integer) As ColumnImportType
            Get
                Return _colType(col)
            End Get
            Set(ByVal value As ColumnImportType)
                _colType(col) = value
            End Set
        End Property

        Public Property ImportColumnHeader(ByVal col As Integer) As String
            Get
                Return _colHeader(col)
            End Get
            Set(ByVal value As String)
                _colHeader(col) = value
            End Set
        End Property

        Public Property ImportColumnRequired(ByVal col As Integer) As Boolean
            Get
                Return _colRequired(col)
            End Get
            Set(ByVal value As Boolean)
                _colRequired(col) = value
            End Set
        End Property

        Public Property ImportColumnMaxLen(ByVal col As Integer) As Integer
            Get
                Return _colMaxLen(col)
            End Get
            Set(ByVal value As Integer)
                _colMaxLen(col) = value
            End Set
        End Property

        Public Property ImportColumnFixedLengthSize(ByVal col As Integer) As Integer
            Get
                Return _colSize(col)
            End Get
            Set(ByVal value As Integer)
                _colSize(col) = value
            End Set
        End Property

        ''' <summary>The 1-based position of the column in each line of a fixed-length file.</summary>
        Public Property ImportColumnFixedLengthPosition(ByVal col As Integer) As Integer
            Get
                Return _colPosition(col)
            End Get
            Set(ByVal value As Integer)
                _colPosition(col) = value
            End Set
        End Property

        ''' <summary>The number of rows that the last ImportUserData read.</summary>
        Public ReadOnly Property ImportRows As Integer
            Get
                Return _importData.Count
            End Get
        End Property

        ''' <summary>The value of an imported row's column, by its data name; "" when none.</summary>
        Public Function ImportGetCellData(ByVal row As Integer, ByVal dataName As String) As String
            Dim value As String = Nothing
            If row < _importData.Count AndAlso _importData(row).TryGetValue(dataName, value) Then Return value
            Return ""
        End Function

        ''' <summary>
        ''' Reads a fixed-length file into the import rows: each column is cut from its position and
        ''' size, trimmed and held to its maximum length. False when no file is chosen or no row read.
        ''' </summary>
        Public Function ImportUserData() As Boolean
            _importData.Clear()
            Dim fileName As String = ImportFileLocation
            If String.IsNullOrEmpty(fileName) OrElse Not IO.File.Exists(fileName) Then
                Using dlg As New OpenFileDialog()
                    dlg.Filter = "Text files (*.txt)|*.txt|All files (*.*)|*.*"
                    If Not String.IsNullOrEmpty(fileName) AndAlso IO.Directory.Exists(fileName) Then dlg.InitialDirectory = fileName
                    If dlg.ShowDialog(FindForm()) <> DialogResult.OK Then Return False
                    fileName = dlg.FileName
                End Using
            End If
            Dim lines As IEnumerable(Of String) = IO.File.ReadAllLines(fileName)
            If ImportRemoveHeader Then lines = lines.Skip(1)
            For Each line As String In lines.Where(Function(l) l.Trim <> "").Take(ImportMaximumRows)
                Dim row As New Dictionary(Of String, String)
                For c As Integer = 0 To ImportColumns - 1
                    Dim value As String = Mid(line, _colPosition(c), _colSize(c)).Trim
                    If _colMaxLen(c) > 0 AndAlso value.Length > _colMaxLen(c) Then value = value.Substring(0, _colMaxLen(c))
                    row(_colDataName(c)) = value
                Next
                _importData.Add(row)
            Next
            Return _importData.Count > 0
        End Function

        ''' <summary>Removes every row; the columns stay.</summary>
        Public Sub ClearGrid()
            Rows.Clear()
        End Sub

        Public Function AddRow() As Integer
            Return Rows.Add()
        End Function

        Public Sub SetCellValue(ByVal col As Integer, ByVal row As Integer, ByVal value As Object)
            Me(col, row).Value = value
        End Sub

        Public Function GetCellValue(ByVal col As Integer, ByVal row As Integer) As Object
            Return Me(col, row).Value
        End Function

        ''' <summary>Writes the visible columns, in display order, tab-delimited to a text file in FileSaveLocation.</summary>
        Public Function OutputGrid() As String
            Dim cols = Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
            Dim lines As New List(Of String) From {String.Join(vbTab, cols.Select(Function(c) c.HeaderText))}
            For Each r As DataGridViewRow In Rows
                lines.Add(String.Join(vbTab, cols.Select(Function(c) If(r.Cells(c.Index).Value, "").ToString())))
            Next
            IO.Directory.CreateDirectory(FileSaveLocation)
            Dim fileName As String = IO.Path.Combine(FileSaveLocation, Name & ".txt")
            IO.File.WriteAllLines(fileName, lines)
            Return fileName
        End Function

    End Class

End Namespace
