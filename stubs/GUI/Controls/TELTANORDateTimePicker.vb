' Stand-in for the vendor framework's date pickers (TELTANORDateTimePicker and
' TELTANORDateTimePicker2): a DateTimePicker with the designer properties, the caption label,
' Editable, and the date on screen: ClearDate empties the picker and DateOnScreen then gives
' ZERO_DATE, until a date is set or picked. Text is the date as shown ("" when empty): setting ""
' empties the picker, setting a date in its format shows that date.
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations

Namespace TELTANORSystem.GUI.Controls

    Partial Public Class TELTANORDateTimePicker
        Inherits DateTimePicker

        ''' <summary>What DateOnScreen gives for an empty picker: 12/31/1899 (ucFAS070 sends a date
        ''' that formats as 12311899 as no date).</summary>
        Public Shared ReadOnly ZERO_DATE As Date = #12/31/1899#

        Private ReadOnly _caption As CaptionLabel
        Private ReadOnly _look As EditLook
        Private _cleared As Boolean
        Private _format As DateTimePickerFormat = DateTimePickerFormat.Long
        Private _customFormat As String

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

        Public Property ChangeBackColorOnFocus As Boolean
            Get
                Return _look.ChangeOnFocus
            End Get
            Set(ByVal value As Boolean)
                _look.ChangeOnFocus = value
            End Set
        End Property

        Public Property DateOnError As TELTANORDateOnErrorSpecs
        Public Property DateTimeFormat As TELTANORDateTimeFormat
        Public Property Style As TELTANORDatePickerStyle

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If Not Editable Then e.SuppressKeyPress = True : e.Handled = True
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub WndProc(ByRef m As Message)
            ' A picker that is not editable ignores the mouse buttons and the wheel.
            If Not Editable AndAlso (m.Msg = &H201 OrElse m.Msg = &H203 OrElse m.Msg = &H20A) Then Return
            MyBase.WndProc(m)
        End Sub
#End Region

#Region "Date on screen"
        ''' <summary>The date shown, or ZERO_DATE when the picker is empty or unchecked.</summary>
        Public Property DateOnScreen As Date
            Get
                If _cleared OrElse (ShowCheckBox AndAlso Not Checked) Then Return ZERO_DATE
                Return Value.Date
            End Get
            Set(ByVal value As Date)
                Me.Value = value
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return If(DateOnScreen = ZERO_DATE, "", MyBase.Text)
            End Get
            Set(ByVal value As String)
                If String.IsNullOrWhiteSpace(value) Then
                    ClearDate()
                ElseIf _format = DateTimePickerFormat.Custom AndAlso Not String.IsNullOrWhiteSpace(_customFormat) Then
                    DateOnScreen = Date.ParseExact(value, _customFormat, Globalization.CultureInfo.CurrentCulture)
                Else
                    DateOnScreen = Date.Parse(value)
                End If
            End Set
        End Property

        ''' <summary>Empties the picker: it shows no date until one is set or picked.</summary>
        Public Sub ClearDate()
            If ShowCheckBox Then Checked = False
            ShowDate(False)
        End Sub

        Public Shadows Property Format As DateTimePickerFormat
            Get
                Return _format
            End Get
            Set(ByVal value As DateTimePickerFormat)
                _format = value
                If Not _cleared Then MyBase.Format = value
            End Set
        End Property

        Public Shadows Property CustomFormat As String
            Get
                Return _customFormat
            End Get
            Set(ByVal value As String)
                _customFormat = value
                If Not _cleared Then MyBase.CustomFormat = value
            End Set
        End Property

        ''' <summary>Shows the date in the set format, or a blank when hidden.</summary>
        Private Sub ShowDate(ByVal withDate As Boolean)
            _cleared = Not withDate
            MyBase.Format = If(withDate, _format, DateTimePickerFormat.Custom)
            MyBase.CustomFormat = If(withDate, _customFormat, " ")
            ' Mono does not redraw on a new CustomFormat: what is shown must be what is held.
            Invalidate()
        End Sub

        ''' <summary>
        ''' Setting a date shows it (and checks the box), also the date an emptied picker still
        ''' holds; ZERO_DATE (what DateOnScreen gives for an empty picker) empties it.
        ''' </summary>
        Public Shadows Property Value As Date
            Get
                Return MyBase.Value
            End Get
            Set(ByVal value As Date)
                If value = ZERO_DATE Then ClearDate() : Return
                MyBase.Value = value
                If ShowCheckBox Then Checked = True
                ShowDate(True)
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(ByVal eventargs As EventArgs)
            If _cleared AndAlso (Not ShowCheckBox OrElse Checked) Then ShowDate(True)
            MyBase.OnValueChanged(eventargs)
        End Sub

        Protected Overrides Sub OnCloseUp(ByVal eventargs As EventArgs)
            If _cleared Then ShowDate(True)
            MyBase.OnCloseUp(eventargs)
        End Sub
#End Region

    End Class

    Partial Public Class TELTANORDateTimePicker2
        Inherits TELTANORDateTimePicker
    End Class

End Namespace
