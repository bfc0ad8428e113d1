' Stand-in for the vendor framework's combo box: a ComboBox with the designer properties, the
' caption label, Editable (no typing or picking when False), and the list calls AddItem, Clear
' and ListCount. Items added with AddItem stay at the top of the list when a DataSource is set.
' Setting Text to "" clears the selection, also in a drop-down list; with no item picked,
' SelectedValue is "" (an empty value, as the framework's combo gives it).
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

Namespace TELTANORSystem.GUI.Controls

    Partial Public Class TELTANORComboBox
        Inherits ComboBox

        Private ReadOnly _caption As CaptionLabel
        Private ReadOnly _look As EditLook
        Private ReadOnly _added As New List(Of ComboItem)
        Private _source As Object
        Private _display As String = ""
        Private _value As String = ""

        Public Sub New()
            _caption = New CaptionLabel(Me)
            _look = New EditLook(Me)
        End Sub

#Region "Caption label"
        Public Property HasAssociateLabel As Boolean
            Get
                Return _caption.Shown
            End Get
            Set(ByVal value As Boolean)
                _caption.Shown = value
                _caption.Place()
            End Set
        End Property

        Public Property AssociateLabelText As String
            Get
                Return _caption.Text
            End Get
            Set(ByVal value As String)
                _caption.Text = value
                _caption.Place()
            End Set
        End Property

        Public Property AssociateLabelPosition As TELTANORCaptionlabelPosition
            Get
                Return _caption.Position
            End Get
            Set(ByVal value As TELTANORCaptionlabelPosition)
                _caption.Position = value
                _caption.Place()
            End Set
        End Property

        Public Property AssociateLabelPadding As Integer
            Get
                Return _caption.Padding
            End Get
            Set(ByVal value As Integer)
                _caption.Padding = value
                _caption.Place()
            End Set
        End Property

        Public Property AssociateLabel As Label
            Get
                Return _caption.Label
            End Get
            Set(ByVal value As Label)
                _caption.Label = value
            End Set
        End Property

        Public Property AssociateLabelAutoSize As Boolean
        Public Property AssociateLabelHighlightOnFocus As Boolean
#End Region

#Region "Editing"
        ''' <summary>False stops typing and picking, in BackColorOnUnEditable.</summary>
        Public Property Editable As Boolean
            Get
                Return _look.Editable
            End Get
            Set(ByVal value As Boolean)
                _look.Editable = value
            End Set
        End Property

        Public Property BackColorOnUnEditable As Color
            Get
                Return _look.UnEditableColor
            End Get
            Set(ByVal value As Color)
                _look.UnEditableColor = value
            End Set
        End Property

        Public Property BackColorOnFocus As Color
            Get
                Return _look.FocusColor
            End Get
            Set(ByVal value As Color)
                _look.FocusColor = value
            End Set
        End Property

        Public Property ChangeBackColorOnFocus As Boolean
            Get
                Return _look.ChangeOnFocus
            End Get
            Set(ByVal value As Boolean)
                _look.ChangeOnFocus = value
            End Set
        End Property

        Public Property GrowOnGotFocus As Boolean
        Public Property GrowToFit As TELTANORControlGrowToFitSpecs
        Public Property IsMasterFile As Boolean
        Public Property DataName As String

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If Not Editable Then e.SuppressKeyPress = True : e.Handled = True
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If Not Editable Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub WndProc(ByRef m As Message)
            ' A combo that is not editable ignores the mouse buttons and the wheel.
            If Not Editable AndAlso (m.Msg = &H201 OrElse m.Msg = &H203 OrElse m.Msg = &H20A) Then Return
            MyBase.WndProc(m)
        End Sub
#End Region

#Region "List"
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                ' Twice: Mono's bound list goes to its first row on the first -1.
                If String.IsNullOrEmpty(value) Then SelectedIndex = -1 : SelectedIndex = -1
                MyBase.Text = value
            End Set
        End Property

        ''' <summary>One item added with AddItem: shows text, gives value.</summary>
        Private NotInheritable Class ComboItem
            Public ReadOnly Text As String
            Public ReadOnly Value As Object

            Public Sub New(ByVal text As String, ByVal value As Object)
                Me.Text = text
                Me.Value = value
            End Sub

            Public Overrides Function ToString() As String
                Return Text
            End Function

            Public Overrides Function Equals(ByVal obj As Object) As Boolean
                If TypeOf obj Is String Then Return String.Equals(Text, obj)
                Return ReferenceEquals(Me, obj)
            End Function

            Public Overrides Function GetHashCode() As Integer
                Return If(Text, "").GetHashCode()
            End Function
        End Class

        ''' <summary>Adds an item showing text with the value given (the text when none).</summary>
        Public Sub AddItem(ByVal text As String, Optional ByVal value As Object = Nothing)
            Dim item As New ComboItem(text, If(value, text))
            _added.Add(item)
            If _source Is Nothing Then Items.Add(item) Else Bind()
        End Sub

        ''' <summary>Empties the list and drops its DataSource.</summary>
        Public Sub Clear()
            _added.Clear()
            _source = Nothing
            MyBase.DataSource = Nothing
            Items.Clear()
        End Sub

        Public ReadOnly Property ListCount As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Public Shadows Property DataSource As Object
            Get
                Return _source
            End Get
            Set(ByVal value As Object)
                _source = value
                Bind()
            End Set
        End Property

        Public Shadows Property DisplayMember As String
            Get
                Return _display
            End Get
            Set(ByVal value As String)
                _display = If(value, "")
                Bind()
            End Set
        End Property

        Public Shadows Property ValueMember As String
            Get
                Return _value
            End Get
            Set(ByVal value As String)
                _value = If(value, "")
                Bind()
            End Set
        End Property

        ''' <summary>The selected item's value: the bound row's ValueMember, or an AddItem value; "" when none is picked.</summary>
        Public Shadows Property SelectedValue As Object
            Get
                If SelectedIndex < 0 Then Return ""
                If MyBase.DataSource IsNot Nothing Then Return MyBase.SelectedValue
                Dim item As ComboItem = TryCast(SelectedItem, ComboItem)
                Return If(item Is Nothing, SelectedItem, item.Value)
            End Get
            Set(ByVal value As Object)
                If MyBase.DataSource IsNot Nothing Then
                    ' As Windows Forms finds it in a bound table: the value is converted to the
                    ' column's type first (1 finds "1"); Mono compares without converting.
                    Dim found As Integer = -1
                    For i As Integer = 0 To Items.Count - 1
                        If value IsNot Nothing AndAlso Convert.ToString(FilterItemOnProperty(Items(i), MyBase.ValueMember)) = Convert.ToString(value) Then found = i : Exit For
                    Next
                    SelectedIndex = found
                    ' No row of that value: no selection (Mono's bound list goes to its first row
                    ' on the first -1 and is empty after the second).
                    If found < 0 Then SelectedIndex = -1
                    Return
                End If
                For i As Integer = 0 To Items.Count - 1
                    Dim item As ComboItem = TryCast(Items(i), ComboItem)
                    If Object.Equals(If(item Is Nothing, Items(i), item.Value), value) Then
                        SelectedIndex = i
                        Return
                    End If
                Next
            End Set
        End Property

        ''' <summary>
        ''' Binds the list to the DataSource; a DataTable under items added with AddItem is bound
        ''' as a copy with those items as rows on top (its DisplayMember and ValueMember columns).
        ''' </summary>
        Private Sub Bind()
            If _source Is Nothing Then
                If MyBase.DataSource IsNot Nothing Then
                    MyBase.DataSource = Nothing
                    Items.Clear()
                    Items.AddRange(_added.ToArray())
                End If
                Return
            End If
            Dim table As DataTable = Nothing
            If TypeOf _source Is DataTable Then table = DirectCast(_source, DataTable).DefaultView.ToTable()
            If TypeOf _source Is DataView Then table = DirectCast(_source, DataView).ToTable()
            If MyBase.DataSource Is Nothing Then
                ' The items in the list now (callers may have cleared Items themselves) go on top.
                _added.Clear()
                _added.AddRange(Items.OfType(Of ComboItem)())
                Items.Clear()
            End If
            If table Is Nothing OrElse _added.Count = 0 Then
                MyBase.DataSource = _source
            Else
                For i As Integer = _added.Count - 1 To 0 Step -1
                    Dim row As DataRow = table.NewRow()
                    SetCell(row, _value, _added(i).Value)
                    SetCell(row, _display, _added(i).Text)
                    table.Rows.InsertAt(row, 0)
                Next
                MyBase.DataSource = table
            End If
            Try
                MyBase.DisplayMember = _display
                MyBase.ValueMember = _value
            Catch ex As ArgumentException
                ' The members name columns of the previous source until the caller sets them.
            End Try
        End Sub

        Private Shared Sub SetCell(ByVal row As DataRow, ByVal column As String, ByVal value As Object)
            If column = "" OrElse Not row.Table.Columns.Contains(column) Then Return
            Try
                row(column) = value
            Catch ex As ArgumentException
                row(column) = DBNull.Value
            End Try
        End Sub
#End Region

    End Class

End Namespace
