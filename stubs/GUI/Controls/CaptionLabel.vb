' Stand-in for the vendor framework's associate caption label and read-only look, shared by its
' text boxes, combo boxes and date pickers: the caption is a TELTANORLabel put on the control's
' parent beside the control (left, above or right), following its place and visibility.
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

Namespace TELTANORSystem.GUI.Controls

    Friend NotInheritable Class CaptionLabel
        Private ReadOnly _owner As Control
        Private _label As Label
        Public Shown As Boolean
        Public Text As String
        Public Position As TELTANORCaptionlabelPosition
        Public Padding As Integer

        Public Sub New(ByVal owner As Control)
            _owner = owner
            AddHandler owner.ParentChanged, AddressOf Place
            AddHandler owner.LocationChanged, AddressOf Place
            AddHandler owner.SizeChanged, AddressOf Place
            AddHandler owner.VisibleChanged, AddressOf Place
        End Sub

        ''' <summary>The caption label; setting one makes it the caption.</summary>
        Public Property Label As Label
            Get
                Return _label
            End Get
            Set(ByVal value As Label)
                If value Is _label Then Return
                Remove()
                _label = value
                Place()
            End Set
        End Property

        Private Sub Remove()
            If _label IsNot Nothing AndAlso _label.Parent IsNot Nothing Then _label.Parent.Controls.Remove(_label)
        End Sub

        ''' <summary>Shows, moves or hides the caption to match the settings and the control.</summary>
        Public Sub Place(Optional ByVal sender As Object = Nothing, Optional ByVal e As EventArgs = Nothing)
            If Not Shown OrElse _owner.Parent Is Nothing Then
                Remove()
                Return
            End If
            If _label Is Nothing Then _label = New TELTANORLabel With {.AutoSize = True}
            If _label.Parent IsNot _owner.Parent Then
                Remove()
                _owner.Parent.Controls.Add(_label)
            End If
            _label.Text = If(Text, "")
            _label.Visible = _owner.Visible
            Dim gap As Integer = Math.Max(Padding, 3)
            Select Case Position
                Case TELTANORCaptionlabelPosition.Top
                    _label.Location = New Point(_owner.Left, _owner.Top - _label.Height - gap)
                Case TELTANORCaptionlabelPosition.CaptionRight
                    _label.Location = New Point(_owner.Right + gap, _owner.Top + (_owner.Height - _label.Height) \ 2)
                Case Else
                    _label.Location = New Point(_owner.Left - _label.Width - gap, _owner.Top + (_owner.Height - _label.Height) \ 2)
            End Select
        End Sub
    End Class

    ''' <summary>Keeps a control's own back colour and shows the read-only or focus colour over it.</summary>
    Friend NotInheritable Class EditLook
        Private ReadOnly _owner As Control
        Private _normal As Color = Color.Empty
        Private _editable As Boolean = True
        Private _unEditable As Color = Color.LemonChiffon

        Public FocusColor As Color = Color.White
        Public ChangeOnFocus As Boolean
        Private _focused As Boolean

        Public Sub New(ByVal owner As Control)
            _owner = owner
            AddHandler owner.Enter, Sub()
                                        If Not ChangeOnFocus OrElse Not _editable Then Return
                                        _normal = _owner.BackColor
                                        _focused = True
                                        _owner.BackColor = FocusColor
                                    End Sub
            AddHandler owner.Leave, Sub()
                                        If Not _focused Then Return
                                        _focused = False
                                        _owner.BackColor = If(_editable, _normal, _unEditable)
                                    End Sub
        End Sub

        Public Property Editable As Boolean
            Get
                Return _editable
            End Get
            Set(ByVal value As Boolean)
                If value = _editable Then Return
                If Not value AndAlso Not _focused Then _normal = _owner.BackColor
                _editable = value
                _owner.BackColor = If(value, _normal, _unEditable)
            End Set
        End Property

        Public Property UnEditableColor As Color
            Get
                Return _unEditable
            End Get
            Set(ByVal value As Color)
                _unEditable = value
                If Not _editable Then _owner.BackColor = value
            End Set
        End Property
    End Class

End Namespace
