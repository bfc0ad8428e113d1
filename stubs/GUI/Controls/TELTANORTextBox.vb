' Stand-in for the vendor framework's text boxes (TELTANORTextBox, TELTANORMoneyTextBoxControl):
' a TextBox with the designer properties; the caption label, Editable (read-only), the
' Enforce*Case casing and a numeric ContentSpec change what the user sees and can type.
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

Namespace TELTANORSystem.GUI.Controls

    Partial Public Class TELTANORTextBox
        Inherits TextBox

        Private ReadOnly _caption As CaptionLabel
        Private ReadOnly _look As EditLook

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
        ''' <summary>False makes the box read-only, in BackColorOnUnEditable.</summary>
        Public Property Editable As Boolean
            Get
                Return _look.Editable
            End Get
            Set(ByVal value As Boolean)
                MyBase.ReadOnly = Not value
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

        Public Property EnforceUpperCase As Boolean
            Get
                Return CharacterCasing = CharacterCasing.Upper
            End Get
            Set(ByVal value As Boolean)
                SetCasing(CharacterCasing.Upper, value)
            End Set
        End Property

        Public Property EnforceLowerCase As Boolean
            Get
                Return CharacterCasing = CharacterCasing.Lower
            End Get
            Set(ByVal value As Boolean)
                SetCasing(CharacterCasing.Lower, value)
            End Set
        End Property

        Public Property EnforceNormalCase As Boolean
            Get
                Return CharacterCasing = CharacterCasing.Normal
            End Get
            Set(ByVal value As Boolean)
                SetCasing(CharacterCasing.Normal, value)
            End Set
        End Property

        Private Sub SetCasing(ByVal casing As CharacterCasing, ByVal value As Boolean)
            If value Then
                CharacterCasing = casing
            ElseIf CharacterCasing = casing Then
                CharacterCasing = CharacterCasing.Normal
            End If
        End Sub

        ''' <summary>Numeric specs take digits only; Decimal also one point.</summary>
        Public Property ContentSpec As TELTANORTextSpec
        Public Property AllowNegativeNumbers As Boolean
        Public Property MoneyPrecision As Integer
        Public Property StripTabsFromClipboardText As Boolean
        Public Property StripTabsAndNewlinesFromClipboardText As Boolean

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If Not Char.IsControl(e.KeyChar) AndAlso Not Accepts(e.KeyChar) Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        Private Function Accepts(ByVal c As Char) As Boolean
            Select Case ContentSpec
                Case TELTANORTextSpec.Numeric
                    Return Char.IsDigit(c) OrElse (c = "-"c AndAlso AllowNegativeNumbers)
                Case TELTANORTextSpec.Decimal
                    Return Char.IsDigit(c) OrElse (c = "-"c AndAlso AllowNegativeNumbers) OrElse (c = "."c AndAlso Not Text.Contains("."))
            End Select
            Return True
        End Function
#End Region

    End Class

    ''' <summary>The money box: a text box with the amount settings that the designer writes.</summary>
    Partial Public Class TELTANORMoneyTextBoxControl
        Inherits TELTANORTextBox

        Public Property MaxAmount As Double
        Public Property MinAmount As Double
        Public Property FormattedValue As String
        Public Property UnformattedValue As String
        Public Property UnformattedLength As Integer
        Public Property GridReturnUnformatted As Boolean

        ' The designer writes these three as flags (False), so here they are flags.
        Public Shadows Property AutoCompleteCustomSource As Boolean
        ''' <summary>
        ''' These Shadows properties hide the TextBox ones only when the control is used as a money
        ''' box, so setting them leaves the base AutoCompleteSource, AutoCompleteCustomSource
        ''' collection and Lines array as they were; on a plain WinForms TextBox, setting those
        ''' changes autocomplete and the text.
        ''' </summary>
        Public Shadows Property AutoCompleteSource As Boolean
        Public Shadows Property Lines As Boolean
    End Class

End Namespace
