' Stand-in for the vendor framework's account-class entry box (TELTANORAccountClass) and its grid
' editing control, with only the members that ValidateAccount uses; the full control (designer
' properties, caption label, typing rules) replaces this file. An account class is FldCount
' fields of FldLen characters, each followed by its delimiter: ClipText is the account typed
' without the delimiters, FormattedText the same with them.
Namespace TELTANORSystem.GUI.Controls

    Public Class TELTANORAccountClass
        Inherits ComboBox

        Private ReadOnly _len As New Dictionary(Of Integer, Integer)
        Private ReadOnly _delimiter As New Dictionary(Of Integer, String)
        Private ReadOnly _fillChar As New Dictionary(Of Integer, String)
        Private ReadOnly _numeric As New Dictionary(Of Integer, Boolean)

        Public Property AllowQuestionMark As Boolean
        Public Property AllowLookUp As Boolean
        Public Property AllowDropList As Boolean
        Public Property FldCount As Integer
        Public Property FldPresetAllFields As String = ""

        Public Property FldLen(ByVal index As Integer) As Integer
            Get
                Return If(_len.ContainsKey(index), _len(index), 0)
            End Get
            Set(ByVal value As Integer)
                _len(index) = value
            End Set
        End Property

        Public Property FldDelimiter(ByVal index As Integer) As String
            Get
                Return If(_delimiter.ContainsKey(index), _delimiter(index), "")
            End Get
            Set(ByVal value As String)
                _delimiter(index) = value
            End Set
        End Property

        Public Property FldDefaultFillChar(ByVal index As Integer) As String
            Get
                Return If(_fillChar.ContainsKey(index), _fillChar(index), "")
            End Get
            Set(ByVal value As String)
                _fillChar(index) = value
            End Set
        End Property

        Public Property FldNumeric(ByVal index As Integer) As Boolean
            Get
                Return _numeric.ContainsKey(index) AndAlso _numeric(index)
            End Get
            Set(ByVal value As Boolean)
                _numeric(index) = value
            End Set
        End Property

        Public Sub ClearAcctInfo()
            _len.Clear() : _delimiter.Clear() : _fillChar.Clear() : _numeric.Clear()
            FldCount = 0
        End Sub

        ''' <summary>Ready for entry: shows the preset account.</summary>
        Public Sub Setup()
            Text = FormatFields(FldPresetAllFields)
        End Sub

        Public ReadOnly Property ClipText As String
            Get
                Dim delimiters As String = String.Concat(Enumerable.Range(0, FldCount).Select(Function(i) FldDelimiter(i)))
                Dim chars As String = New String(If(Text, "").Where(Function(c) delimiters.IndexOf(c) < 0).ToArray())
                Dim total As Integer = Enumerable.Range(0, FldCount).Sum(Function(i) FldLen(i))
                Return If(chars.Length > total, chars.Substring(0, total), chars)
            End Get
        End Property

        Public ReadOnly Property FormattedText As String
            Get
                Return FormatFields(ClipText)
            End Get
        End Property

        ''' <summary>The characters cut into the fields, each full field but the last followed by its delimiter.</summary>
        Private Function FormatFields(ByVal chars As String) As String
            Dim sb As New Text.StringBuilder
            Dim pos As Integer = 0
            For i As Integer = 0 To FldCount - 1
                If pos >= chars.Length Then Exit For
                Dim n As Integer = Math.Min(FldLen(i), chars.Length - pos)
                sb.Append(chars, pos, n)
                pos += n
                If n = FldLen(i) AndAlso i < FldCount - 1 Then sb.Append(FldDelimiter(i))
            Next
            Return sb.ToString()
        End Function
    End Class

    Public Class TELTANORAccountClassEditingControl
        Inherits TELTANORAccountClass
    End Class

End Namespace
