' Stand-in for the vendor framework's account-class entry box: a TELTANORComboBox holding an
' account number made of fields (FldCount fields of FldLen characters, each followed by its
' FldDelimiter). ClipText is the account without delimiters, FormattedText with them; Setup
' shows FldPresetAllFields. TELTANORAccountClassEditingControl is the same box for grid cells.
Namespace TELTANORSystem.GUI.Controls

    Partial Public Class TELTANORAccountClass
        Inherits TELTANORComboBox

        Private ReadOnly _len As New Dictionary(Of Integer, Integer)
        Private ReadOnly _delim As New Dictionary(Of Integer, Char)
        Private ReadOnly _fill As New Dictionary(Of Integer, Char)
        Private ReadOnly _numeric As New Dictionary(Of Integer, Boolean)

        Public Property AcctTitle As String
        Public Property AllowDropList As Boolean
        Public Property AllowLookUp As Boolean
        Public Property AllowPseudo As Boolean
        Public Property AllowQuestionMark As Boolean
        Public Property AllowQuestionMarksHistory As Boolean
        Public Property PseudoMode As Boolean
        Public Property PromptChar As Char = "_"c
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

        Public Property FldDelimiter(ByVal index As Integer) As Char
            Get
                Return If(_delim.ContainsKey(index), _delim(index), ChrW(0))
            End Get
            Set(ByVal value As Char)
                _delim(index) = value
            End Set
        End Property

        Public Property FldDefaultFillChar(ByVal index As Integer) As Char
            Get
                Return If(_fill.ContainsKey(index), _fill(index), " "c)
            End Get
            Set(ByVal value As Char)
                _fill(index) = value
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

        ''' <summary>Forgets the field layout.</summary>
        Public Sub ClearAcctInfo()
            _len.Clear()
            _delim.Clear()
            _fill.Clear()
            _numeric.Clear()
            FldCount = 0
            FldPresetAllFields = ""
        End Sub

        ''' <summary>Starts the box on the preset account, laid out in its fields.</summary>
        Public Sub Setup()
            Text = FormatAccount(FldPresetAllFields)
        End Sub

        ''' <summary>The account without its field delimiters; setting it shows it laid out.</summary>
        Public Property ClipText As String
            Get
                Dim delims As New List(Of Char)
                For i As Integer = 0 To FldCount - 1
                    If FldDelimiter(i) <> ChrW(0) Then delims.Add(FldDelimiter(i))
                Next
                Return New String(If(Text, "").Where(Function(c) Not delims.Contains(c)).ToArray())
            End Get
            Set(ByVal value As String)
                Text = FormatAccount(value)
            End Set
        End Property

        ''' <summary>The account laid out in its fields with their delimiters.</summary>
        Public Property FormattedText As String
            Get
                Return FormatAccount(ClipText)
            End Get
            Set(ByVal value As String)
                Text = value
            End Set
        End Property

        Public Property SelStart As Integer
            Get
                Return SelectionStart
            End Get
            Set(ByVal value As Integer)
                SelectionStart = value
            End Set
        End Property

        Public Property SelLength As Integer
            Get
                Return SelectionLength
            End Get
            Set(ByVal value As Integer)
                SelectionLength = value
            End Set
        End Property

        Private Function FormatAccount(ByVal clip As String) As String
            clip = If(clip, "")
            Dim sb As New System.Text.StringBuilder
            Dim pos As Integer = 0
            For i As Integer = 0 To FldCount - 1
                If pos >= clip.Length Then Exit For
                Dim n As Integer = Math.Min(FldLen(i), clip.Length - pos)
                sb.Append(clip, pos, n)
                pos += n
                If pos < clip.Length AndAlso FldDelimiter(i) <> ChrW(0) Then sb.Append(FldDelimiter(i))
            Next
            If pos < clip.Length Then sb.Append(clip.Substring(pos))
            Return sb.ToString()
        End Function
    End Class

    Partial Public Class TELTANORAccountClassEditingControl
        Inherits TELTANORAccountClass
    End Class

End Namespace
